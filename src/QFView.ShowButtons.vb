' Both buttons clear RichTextBox1 and reload it through LoadRTB from the file named in tbFileName,
' passing True for the summary view and False for the full view.
Partial Public Class QFView
    Inherits System.Windows.Forms.Form

    Private Sub cmdSummary_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles _
                                                cmdSummary.Click
        RichTextBox1.Clear()
        ' The file name is read at click time, so an edited name applies on the next click.
        LoadRTB(tbFileName.Text, True)
        RichTextBox1.Refresh()
    End Sub

    Private Sub cmdShowAll_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles _
                            cmdShowAll.Click
        RichTextBox1.Clear()
        LoadRTB(tbFileName.Text, False)
        RichTextBox1.Refresh()
    End Sub

End Class
