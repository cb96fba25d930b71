' Loads a chosen text file into RichTextBox1 and parses one of its lines at a time.
' cmdBrowse_Click shows OpenFileDialog1, and its FileOk handler records the path, type and size
' before LoadRTB reads the file line by line. LoadRTB can skip summary-excluded lines and stops
' once the text passes MAX_TEXT_SIZE. It then places the caret and calls SelectCurrentLine, which
' selects the caret's whole line and hands its start and length to ExtractFields. ExtractFields
' picks a reader from the line's first character. Option Compare Text makes every "=" and Select
' Case string comparison here ignore case.
Option Compare Text

Imports System.IO
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.ComponentModel

Partial Public Class QFView
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' FileOk on this dialog fills tbFileName and the file fields, and cmdBrowse_Click then loads
    ''' the chosen file.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents grbTextSize As System.Windows.Forms.GroupBox
    Friend WithEvents rbTxtSize6 As System.Windows.Forms.RadioButton
    Friend WithEvents rbTxtSize12 As System.Windows.Forms.RadioButton
    Friend WithEvents rbTxtSize10 As System.Windows.Forms.RadioButton
    Friend WithEvents rbTxtSize825 As System.Windows.Forms.RadioButton
    Friend WithEvents cmdSummary As System.Windows.Forms.Button
    Friend WithEvents ToolTips As System.Windows.Forms.ToolTip
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' Shows the running count of lines LoadRTB has added, updated after each line read.
    ''' </summary>
    Friend WithEvents tbLinesRead As System.Windows.Forms.TextBox
    Friend WithEvents cmdShowAll As System.Windows.Forms.Button

    ''' <summary>
    ''' FileOk fires while the dialog is still open, before ShowDialog returns OK, so these fields
    ''' are already set when cmdBrowse_Click calls LoadRTB.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

        Dim fileSpec As String
        Dim fileExt As String

        fileSpec = OpenFileDialog1.FileName
        tbFileName.Text = fileSpec
        fileExt = My.Computer.FileSystem.GetFileInfo(fileSpec).Extension.ToUpper
        ' Mid from position 2 drops the leading dot of the upper-cased extension, so ".txt"
        ' becomes "TXT".
        thisFileType = Mid(fileExt, 2)
        ' CInt throws OverflowException for a file longer than 2,147,483,647 bytes.
        thisFileSize = CInt(My.Computer.FileSystem.GetFileInfo(fileSpec).Length)

        ' Clears both format choices, so neither stays checked for the newly chosen file.
        rbICE.Checked = False
        rbMMREF.Checked = False

    End Sub

    Private Sub cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowse.Click

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            LoadRTB(OpenFileDialog1.FileName)
        End If

    End Sub

    ''' <summary>
    ''' Replaces the box's content with the file's lines, showing progress in tbLinesRead. With
    ''' bSummaryOnly set, it skips lines starting with "RS" or "S".
    ''' </summary>
    Private Sub LoadRTB(ByVal thisFile As String, Optional bSummaryOnly As Boolean = False)

        Dim lineCount As Integer

        ' Empties the box first, so text from an earlier file is not kept and the limit check
        ' below counts only this file.
        RichTextBox1.Clear()

        lineCount = 0

        Try
            ' FileMode.Open throws if the file is missing, and the Catch reports the error. The file
            ' is only read, so a read-only file, or one another program is writing, still opens.
            Using fileStream As New System.IO.FileStream(thisFile, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
                Using fileReader As New System.IO.StreamReader(fileStream)

                    Dim inLine As String

                    ' The loop ends when ReadLine returns Nothing at end of file or when the text
                    ' passes MAX_TEXT_SIZE. The limit is tested after a line is appended, so the
                    ' text can go over the limit by up to one line.
                    Do
                        inLine = fileReader.ReadLine

                        If Not inLine Is Nothing Then
                            If bSummaryOnly Then
                                ' Summary mode drops a line starting "S" or "RS". A line such as
                                ' "R1..." is still kept, because only its first two characters are
                                ' matched against "RS".
                                If Mid(inLine, 1, 2).ToUpper = "RS" Or Mid(inLine, 1, 1).ToUpper = "S" Then
                                Else
                                    RichTextBox1.AppendText(inLine + ControlChars.NewLine)
                                    lineCount += 1
                                End If
                            Else
                                RichTextBox1.AppendText(inLine + ControlChars.NewLine)
                                lineCount += 1
                            End If
                            ' The loop runs on the UI thread, so Refresh is needed for the count
                            ' to repaint while the file is still being read.
                            tbLinesRead.Text = lineCount
                            tbLinesRead.Refresh()

                        End If
                    Loop Until inLine Is Nothing Or RichTextBox1.Text.Length > MAX_TEXT_SIZE

                    ' The note is added only when the limit stopped the read, and it goes after
                    ' the last line that was appended.
                    If RichTextBox1.Text.Length > MAX_TEXT_SIZE Then
                        RichTextBox1.AppendText(ControlChars.NewLine + ControlChars.NewLine + _
                                                "... File size exceeds program capacity (" + Format(MAX_TEXT_SIZE, "0,000") + "). Input curtailed." + ControlChars.NewLine)
                    End If

                End Using
            End Using


        Catch oExcp As Exception
            ' The error is shown and the method goes on, so whatever was read before the failure
            ' stays in the box.
            MessageBox.Show(oExcp.Message, "File Error")
        Finally
            ' This runs on success and on error, so the box is always shown and a line is
            ' selected. Index 1 lies in the first line whenever that line holds at least one
            ' character.
            RichTextBox1.Visible = True
            RichTextBox1.Focus()
            RichTextBox1.SelectionStart = 1
            SelectCurrentLine()
        End Try


    End Sub

    ''' <summary>
    ''' Derives the caret's line number, start and length, selects that line and parses it. Any
    ''' failure clears the boxes and labels instead.
    ''' </summary>
    Private Sub SelectCurrentLine()
        Dim nextLineStartsAt As Integer

        With RichTextBox1
            Try
                ' GetLineFromCharIndex is 0-based, so the +1 gives the number shown to the user.
                ' For example, a caret on line index 2 gives 3.
                thisLineNumber = .GetLineFromCharIndex(.SelectionStart) + 1
                tbLineSelected.Text = thisLineNumber

                ' The 1-based number is turned back into the 0-based index that
                ' GetFirstCharIndexFromLine expects.
                thisLineStartsAt = .GetFirstCharIndexFromLine(thisLineNumber - 1)

                ' thisLineNumber is 1-based, so passing it here gives the start of the next line,
                ' and the length includes the line break. For example, a line starting at 40 with
                ' the next line at 62 gives 22. The last line has no next line (-1) and runs to the
                ' end of the text. CShort throws for lines longer than 32767 characters, and the
                ' Catch then clears the fields.
                nextLineStartsAt = .GetFirstCharIndexFromLine(thisLineNumber)
                If nextLineStartsAt < 0 Then nextLineStartsAt = .TextLength
                thisLineLength = CShort(nextLineStartsAt - thisLineStartsAt)
                .Select(thisLineStartsAt, thisLineLength)

                ' Focus keeps the selection highlighted in the box after the call.
                .Focus()
                .Show()
                ' Passes the range including its line break, so ExtractFields reads the same text
                ' that is selected.
                ExtractFields(thisLineStartsAt, thisLineLength)
            Catch oExcp As Exception
                ClearBoxes()
                ClearLabels()
            End Try

        End With
    End Sub

    ''' <summary>
    ''' Reads the selected line into RTBLineText and passes it to a reader chosen by its first
    ''' character.
    ''' </summary>
    Private Sub ExtractFields(ByVal lineStart As Integer, ByVal lineLength As Short)

        Dim rtbCode As String

        With RichTextBox1
            ' Selecting the range again makes SelectedText match lineStart and lineLength even
            ' when the selection has moved since.
            .Select(lineStart, lineLength)
            RTBLineText = .SelectedText
            rtbCode = UCase(Mid(RTBLineText, 1, 1))

            ' Clears the boxes before parsing, so values from the previously selected line are
            ' never left showing.
            ClearBoxes()
            Select Case rtbCode
                ' These letters and the Case Else branch both call Read_ICE, so any first
                ' character other than a double quote or "R" is read as ICE.
                Case Is = "Q", "A", "B", "E", "S", "T", "F"
                    Read_ICE(lineStart, lineLength)
                ' The literal """" is a single double-quote character. A line starting with it
                ' goes to Read_QFH, which takes no range.
                Case Is = """"
                    Read_QFH()
                Case Is = "R"
                    ' priorRecType is reset to a space before each Read_MMREF call, so its value
                    ' is never carried over from an earlier line.
                    priorRecType = " "
                    Read_MMREF(lineStart, lineLength)
                Case Else
                    Read_ICE(lineStart, lineLength)
            End Select
        End With

    End Sub

End Class
