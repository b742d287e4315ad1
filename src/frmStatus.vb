''' <summary>
''' Works out at load which of two candidate app-data folders and which Startup and Desktop shortcut
''' files exist, shows a green or red status for each, and stores the found paths in the three
''' fields. The remove handler deletes only what those fields hold, after a Yes/No confirmation, so
''' it depends on the load step having filled them first. When nothing at all is found, removal and
''' the site checkbox are disabled.
''' </summary>
Public Class frmStatus

    ''' <summary>
    ''' Left as Nothing when no folder is found, which the remove handler reads as "nothing to
    ''' delete".
    ''' </summary>
    Dim thisMinerLocation As String
    Dim thisMinerStartupShortcut As String
    Dim thisMinerDesktopShortcut As String

    Private Sub frmStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim defaultLocation As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\ShortestMiner"
        Dim backupLocation As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\ShortestMinet"

        Dim defaultStartupShortcut As String = Environment.GetFolderPath(Environment.SpecialFolder.Startup) & "\Shorte.st Miner.lnk"
        Dim defaultDesktopShortcut As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\Shorte.st Miner.lnk"

        Dim startupShortcutExists As Boolean = IO.File.Exists(defaultStartupShortcut)
        Dim desktopShortcutExists As Boolean = IO.File.Exists(defaultDesktopShortcut)

        ' The LocalApplicationData folder is checked first; if both folders exist, only that one
        ' is recorded and later deleted.
        If IO.Directory.Exists(defaultLocation) Then
            lblMinerLocationStatus.Text = "FOUND"
            lblMinerLocationStatus.ForeColor = Color.Green
            thisMinerLocation = defaultLocation
        ElseIf IO.Directory.Exists(backupLocation) Then
            lblMinerLocationStatus.Text = "FOUND"
            lblMinerLocationStatus.ForeColor = Color.Green
            thisMinerLocation = backupLocation
        Else
            lblMinerLocationStatus.Text = "NOT FOUND"
            lblMinerLocationStatus.ForeColor = Color.Red
        End If

        If startupShortcutExists Then
            lblMinerStartupShortcutStatus.Text = "TRUE"
            lblMinerStartupShortcutStatus.ForeColor = Color.Green
            thisMinerStartupShortcut = defaultStartupShortcut
        Else
            lblMinerStartupShortcutStatus.Text = "NOT FOUND"
            lblMinerStartupShortcutStatus.ForeColor = Color.Red
        End If

        If desktopShortcutExists Then
            lblMinerDesktopShortcutStatus.Text = "TRUE"
            lblMinerDesktopShortcutStatus.ForeColor = Color.Green
            thisMinerDesktopShortcut = defaultDesktopShortcut
        Else
            lblMinerDesktopShortcutStatus.Text = "NOT FOUND"
            lblMinerDesktopShortcutStatus.ForeColor = Color.Red
        End If

        ' The test uses label text rather than the fields, so these strings must match exactly the
        ' ones set above for the disabling to happen.
        If lblMinerLocationStatus.Text.Equals("NOT FOUND") And lblMinerStartupShortcutStatus.Text.Equals("NOT FOUND") And lblMinerDesktopShortcutStatus.Text.Equals("NOT FOUND") Then

            cbVisitSite.Enabled = False
            btnRemove.Enabled = False

        End If

    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click

        ' The two style flags are added to combine them, which acts like Or because their bits do
        ' not overlap.
        Dim value As MsgBoxResult = MsgBox("Are you sure you want to delete Shorte.st Miner Shortcut from your computer?", (MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo), "SMR")

        If value = MsgBoxResult.Yes Then

            ' One Try covers every delete, so if the folder delete throws, the shortcut deletes
            ' after it are skipped, anything already removed stays removed, and the form stays
            ' open.
            Try

                If Not String.IsNullOrEmpty(thisMinerLocation) Then
                    ' Passing True removes the folder together with all files and subfolders
                    ' inside it.
                    IO.Directory.Delete(thisMinerLocation, True)
                End If
                If Not String.IsNullOrEmpty(thisMinerStartupShortcut) Then
                    IO.File.Delete(thisMinerStartupShortcut)
                End If
                If Not String.IsNullOrEmpty(thisMinerDesktopShortcut) Then
                    IO.File.Delete(thisMinerDesktopShortcut)
                End If

                ' The site opens only after every delete above has succeeded.
                If Me.cbVisitSite.Checked = True Then
                    Process.Start("https://www.pelmetor.co/")
                End If

                MsgBox("Shorte.st successfully removed!", MsgBoxStyle.Information, "SMR")
                ' The form closes only on success; the error path leaves it open for another
                ' attempt.
                Me.Close()


            Catch er As Exception

                MsgBox("ERROR: " & er.Message, MsgBoxStyle.Critical, "SMR")

            End Try

        End If

    End Sub
End Class
