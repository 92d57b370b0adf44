Imports System.IO
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the real forms as a user would and reads what the speech stand-in printed.</summary>
Public Module Harness
    ''' <summary>Runs the action and returns the lines the speech stand-in wrote meanwhile.</summary>
    Public Function Spoken(action As Action) As List(Of String)
        Dim before = Console.Out
        Dim captured As New StringWriter()
        Console.SetOut(captured)
        Try
            action()
            Application.DoEvents()
        Finally
            Console.SetOut(before)
        End Try
        Return captured.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries).
            Where(Function(l) l.StartsWith("speech: ")).Select(Function(l) l.Substring(8)).ToList()
    End Function

    Public Function Find(Of T As Control)(owner As Control, name As String) As T
        Dim found = owner.Controls.Find(name, True)
        Assert.True(found.Length = 1, "no control " & name)
        Return DirectCast(found(0), T)
    End Function

    Public Sub Click(owner As Control, name As String)
        Find(Of Button)(owner, name).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>The windows opened since the given list was taken.</summary>
    Public Function Opened(before As IEnumerable(Of Form)) As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().Except(before).ToList()
    End Function

    Public Function OpenNow() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().ToList()
    End Function

    Public Sub CloseAll()
        For Each f In OpenNow()
            f.Close()
            f.Dispose()
        Next
        Application.DoEvents()
    End Sub
End Module
