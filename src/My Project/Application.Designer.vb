Namespace My

    Partial Friend Class MyApplication

        ' The menu closes itself when it opens a lesson or the back screen, so the program ends
        ' when its last window closes, not with the menu.
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.キッズスタディ_5歳版.Form1
        End Sub
    End Class
End Namespace
