' Startup sets the skin and message box look, logs the start, then shows the welcome form modally.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' Skin settings are applied before any form is shown, so the welcome form opens with
            ' them.
            DevExpress.Skins.SkinManager.EnableFormSkins()
            DevExpress.UserSkins.BonusSkins.Register()
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("Money Twins")
            DevExpress.XtraEditors.XtraMessageBox.AllowCustomLookAndFeel = True
            Global.DALVIVIO.Main.LogMe("App Start")
            Dim welcomeForm As New Global.DALVIVIO.frmWelcome()
            ' ShowDialog blocks, so this handler returns only after the welcome form closes.
            My.Forms.frmWelcome.ShowDialog()
        End Sub

    End Class

End Namespace
