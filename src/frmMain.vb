''' <summary>
''' Opens the about and status forms through their default instances, and on load probes write
''' access to the drive root, exiting if it is denied.
''' </summary>
Public Class frmMain
    Private Sub frmMain_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.HelpButtonClicked
        frmAbout.Show()
    End Sub

    Private Sub btnScan_Click(sender As Object, e As EventArgs) Handles btnScan.Click
        frmStatus.Show()

    End Sub

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Create returns an open stream, so it must be closed before Delete can remove the
            ' file.
            System.IO.File.Create("C:/youCanDeleteMe_SMR.txt").Close()
            System.IO.File.Delete("C:/youCanDeleteMe_SMR.txt")
        Catch ex As Exception

            ' Any other exception is swallowed and loading continues.
            If TypeOf ex Is UnauthorizedAccessException Then
                MsgBox("Please run application in administrator mode, thank you!")
                Application.Exit()
            End If
        End Try
    End Sub
End Class
