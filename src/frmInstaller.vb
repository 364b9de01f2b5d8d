' An installer launch window whose buttons stop the program, open the vendor website in the
' default handler (showing any launch error in a message box), or start the bundled setup batch
' file.
Imports System.ComponentModel

Public Class frmInstaller
    Inherits System.Windows.Forms.Form

    Private Sub lblWelcome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWelcome.Click

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub

    Private Sub btnVisitWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVisitWebsite.Click
        Dim web As String = "http://www.software-vendor.example"
        Try
            Process.Start(web)
        Catch ex As Win32Exception When ex.ErrorCode = -2147467259
            MessageBox.Show(ex.Message)
        Catch ex As Win32Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub btnInstallSoftware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInstallSoftware.Click
        ' Setup\Setup.bat lies beside the program: start it from there, wherever the program was started from.
        ChDir(Application.StartupPath)
        ' Shell returns as soon as the batch file starts; it does not wait for setup to finish.
        Shell("Setup\Setup.bat", AppWinStyle.MinimizedFocus)
    End Sub

End Class
