''' <summary>
''' Lets the user choose a file path into TextBox1 and then hide the file or clear its attributes.
''' The show and hide handlers both read that text box, so a path must be browsed or typed first.
''' Empty text stops with a message, and a failed SetAttributes call reports its error and ends the
''' handler before the success message. The remaining buttons open two other forms or close this
''' one.
''' </summary>
Public Class JusthideshowMain
    Private Sub BrowseButton_Click(sender As System.Object, e As System.EventArgs) Handles BrowseButton.Click
        OpenFile.Title = "Choose a file"
        ' Cancelling the dialog leaves TextBox1 unchanged.
        If OpenFile.ShowDialog() = DialogResult.OK Then
            TextBox1.Text = OpenFile.FileName
        End If

    End Sub

    Private Sub ShowButton_Click(sender As System.Object, e As System.EventArgs) Handles ShowButton.Click
        If TextBox1.Text = "" Then
            MsgBox("No file selected", MsgBoxStyle.Information)
            Exit Sub
        End If
        Try
            ' Normal replaces every attribute, so flags such as read-only are cleared along with
            ' Hidden.
            IO.File.SetAttributes(TextBox1.Text, IO.FileAttributes.Normal)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        MsgBox("Showing file completed", MsgBoxStyle.Information)
    End Sub

    Private Sub HideButton_Click(sender As System.Object, e As System.EventArgs) Handles HideButton.Click
        If TextBox1.Text = "" Then
            MsgBox("No file selected", MsgBoxStyle.Information)
            Exit Sub
        End If
        Try
            ' Hidden overwrites the existing attributes rather than adding to them, so a read-only
            ' file loses its read-only flag.
            IO.File.SetAttributes(TextBox1.Text, IO.FileAttributes.Hidden)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        MsgBox("Hidding file completed", MsgBoxStyle.Information)
    End Sub

    Private Sub AboutButton_Click(sender As System.Object, e As System.EventArgs) Handles AboutButton.Click
        'Code show the form than about 
        Justhideshow_About.Show()
    End Sub

    Private Sub ExitButton_Click(sender As System.Object, e As System.EventArgs) Handles ExitButton.Click
        'Code to Exit 
        Me.Close()
    End Sub

    Private Sub HowToUse_Click(sender As System.Object, e As System.EventArgs) Handles HowToUse.Click
        Justhideshow_HowToUse.Show()
    End Sub
End Class
