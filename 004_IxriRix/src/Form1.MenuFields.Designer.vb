Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1 As UI.Glass.Panel
    Friend WithEvents PulseButton1 As PulseButton.PulseButton
    Friend WithEvents Panel2 As UI.Glass.Panel
    Friend WithEvents GlassButton1 As Glass.GlassButton
    Friend WithEvents Animator1 As AnimatorNS.Animator
    Friend WithEvents toolStartButton As System.Windows.Forms.ToolTip
    Friend WithEvents toolTopic As System.Windows.Forms.ToolTip
    Friend WithEvents Panel3 As UI.Glass.Panel
    Friend WithEvents GlassButton2 As Glass.GlassButton
    Friend WithEvents toolSubTopic As System.Windows.Forms.ToolTip
    Friend WithEvents Panel4 As UI.Glass.Panel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GlassButton3 As Glass.GlassButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PulseButton2 As PulseButton.PulseButton
    Friend WithEvents Panel5 As UI.Glass.Panel
    Friend WithEvents GlassButton4 As Glass.GlassButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GlassButton5 As Glass.GlassButton
    Friend WithEvents GlassButton6 As Glass.GlassButton
    Friend WithEvents GlassButton7 As Glass.GlassButton
    Friend WithEvents GlassButton8 As Glass.GlassButton
    Friend WithEvents GlassButton9 As Glass.GlassButton
    Friend WithEvents GlassButton10 As Glass.GlassButton
    Friend WithEvents GlassButton11 As Glass.GlassButton
    Friend WithEvents GlassButton12 As Glass.GlassButton
    Friend WithEvents toolMagnify As System.Windows.Forms.ToolTip
    Friend WithEvents GlassButton16 As Glass.GlassButton
    Friend WithEvents GlassButton15 As Glass.GlassButton
    Friend WithEvents GlassButton14 As Glass.GlassButton
    Friend WithEvents GlassButton17 As Glass.GlassButton
    Friend WithEvents GlassButton18 As Glass.GlassButton
    Friend WithEvents GlassButton19 As Glass.GlassButton
    Friend WithEvents GlassButton20 As Glass.GlassButton
    Friend WithEvents GlassButton21 As Glass.GlassButton
    Friend WithEvents GlassButton22 As Glass.GlassButton
    Friend WithEvents GlassButton23 As Glass.GlassButton
    Friend WithEvents GlassButton13 As Glass.GlassButton
    Friend WithEvents GlassButton24 As Glass.GlassButton
    Friend WithEvents GlassButton25 As Glass.GlassButton
    Friend WithEvents GlassButton26 As Glass.GlassButton
    Friend WithEvents GlassButton27 As Glass.GlassButton
    Friend WithEvents GlassButton28 As Glass.GlassButton
    Friend WithEvents GlassButton29 As Glass.GlassButton
    Friend WithEvents Panel6 As UI.Glass.Panel
    Friend WithEvents GlassButton44 As Glass.GlassButton

End Class
