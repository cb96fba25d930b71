''' <summary>
''' Runs the test of a file past MAX_TEXT_SIZE first: once Mono's RichTextBox has shown a file, each
''' later AppendText in the process lays out the whole text again, and 500,000 characters then take
''' minutes.
''' </summary>
Public Class LargeFileFirst
    Implements Xunit.v3.ITestCaseOrderer

    Public Function OrderTestCases(Of TTestCase As Xunit.Sdk.ITestCase)(ByVal testCases As IReadOnlyCollection(Of TTestCase)) As IReadOnlyCollection(Of TTestCase) Implements Xunit.v3.ITestCaseOrderer.OrderTestCases
        ' OrderBy is a stable sort, so the cases whose method name contains "MaxTextSize" get key
        ' 0 and run first, while all others keep the order they arrived in.
        Return testCases.OrderBy(Function(oCase) If(oCase.TestMethodName.Contains("MaxTextSize"), 0, 1)).ToList()
    End Function

End Class

''' <summary>
''' The form's jobs, driven in this process through its own buttons and handlers.
''' </summary>
<TestCaseOrderer(GetType(LargeFileFirst))>
Public Class QFViewTests

    <Fact>
    Public Sub Start_OpensTheStartupFormWithItsControls()
        ' This is the project's default instance from My.Forms rather than a new QFView, so the
        ' form that the program starts with is the one checked.
        Dim oForm As QFDataViewer.QFView = QFDataViewer.My.MyProject.Forms.QFView

        ShowForm(oForm)
        Try
            Assert.Equal(TITLE, oForm.Text)
            Assert.Equal("Choose File", oForm.cmdBrowse.Text)
            ' Box and Row find boxes through Controls by name, so the named field and the lookup
            ' by name must give the same control.
            Assert.Same(oForm.TextBox80, oForm.Controls("TextBox80"))
            Assert.NotNull(oForm.Icon)
        Finally
            CloseForm(oForm)
        End Try
    End Sub

    <Fact>
    Public Sub ShowAll_LoadsTheWholeFileAndReadsItsFirstLine()
        Dim oCloser As System.Diagnostics.Process
        Dim oForm As QFDataViewer.QFView = NewForm()
        Try
            LoadFile(oForm, DataFile("icesa.txt"))

            Assert.Equal("7", oForm.tbLinesRead.Text)
            Assert.StartsWith("A2026123456789", oForm.RichTextBox1.Text)
            Assert.Contains("WAGES_Q1.TXT*", oForm.RichTextBox1.Text)
            Assert.Equal("1", oForm.tbLineSelected.Text)
            Assert.Equal("FEID|12-3456789|6|14|9", Row(oForm, 3))

            ' A file that another program holds open for writing loads too.
            oCloser = Closer("File Error")
            ' FileShare.Read lets the form open the file for reading while this stream keeps write
            ' access for the length of the load.
            Using oWriter As New System.IO.FileStream(DataFile("mmref.txt"), System.IO.FileMode.Open, System.IO.FileAccess.Write, System.IO.FileShare.Read)
                LoadFile(oForm, DataFile("mmref.txt"))
            End Using
            Finish(oCloser, 0)
            Assert.Equal("5", oForm.tbLinesRead.Text)
        Finally
            CloseForm(oForm)
        End Try
    End Sub

    <Fact>
    Public Sub ShowAll_EmptyFileBoxReportsFileError()
        Dim oCloser As System.Diagnostics.Process
        Dim oForm As QFDataViewer.QFView = NewForm()

        Try
            oCloser = Closer("File Error")
            ' With tbFileName still empty, the click must raise "File Error", which the closer
            ' started beforehand answers so that PerformClick can return.
            oForm.cmdShowAll.PerformClick()

            Assert.Equal(0, Finish(oCloser, 10000))
            ' After the error, nothing has been put in the text box.
            Assert.Equal("", oForm.RichTextBox1.Text)
        Finally
            CloseForm(oForm)
        End Try
    End Sub

    <Fact>
    Public Sub ShowAll_CurtailsAFilePastMaxTextSize()
        Dim sPath As String = System.IO.Path.GetTempFileName()
        Dim iLine As Integer
        Dim oForm As QFDataViewer.QFView = NewForm()

        Try
            Using oWriter As New System.IO.StreamWriter(sPath)
                ' Each line is 1,000 characters plus a line end, so the file passes 510,000
                ' characters, more than the 500,000 named in the curtail message.
                For iLine = 1 To 510
                    oWriter.WriteLine("S" & New String("9"c, 999))
                Next
            End Using
            LoadFile(oForm, sPath)

            ' A count under 510 shows that reading stopped before the file's end rather than just
            ' trimming the text shown.
            Assert.True(CInt(oForm.tbLinesRead.Text) < 510)
            ' TrimEnd drops any line end after the message, so only the message text has to end
            ' the box.
            Assert.EndsWith("... File size exceeds program capacity (500,000). Input curtailed.", oForm.RichTextBox1.Text.TrimEnd())
        Finally
            CloseForm(oForm)
            System.IO.File.Delete(sPath)
        End Try
    End Sub

    <Fact>
    Public Sub ShowSummary_LeavesOutSAndRSLines()
        Dim oForm As QFDataViewer.QFView = NewForm()
        Try
            oForm.tbFileName.Text = DataFile("icesa.txt")
            oForm.cmdSummary.PerformClick()
            ' icesa.txt has seven lines and mmref.txt five; the summary leaves out the one S line
            ' and the one RS line, which gives 6 and 4, while RT lines stay in.
            Assert.Equal("6", oForm.tbLinesRead.Text)
            Assert.DoesNotContain("S012345678", oForm.RichTextBox1.Text)

            oForm.tbFileName.Text = DataFile("mmref.txt")
            oForm.cmdSummary.PerformClick()
            Assert.Equal("4", oForm.tbLinesRead.Text)
            Assert.DoesNotContain("RS48", oForm.RichTextBox1.Text)
            Assert.Contains("RT", oForm.RichTextBox1.Text)
        Finally
            CloseForm(oForm)
        End Try
    End Sub

    <Fact>
    Public Sub ChooseFile_LoadsTheFilePickedInTheDialog()
        Dim sPath As String = DataFile("mmref.txt")
        Dim oDialog As System.Diagnostics.Process
        Dim oForm As QFDataViewer.QFView = NewForm()

        Try
            ' The dialog helper starts before the click because the Open dialog blocks this
            ' thread; it waits for a window named exactly "Open", types the full path there and
            ' presses Return.
            oDialog = XdoUntilDone("search --sync --onlyvisible --name '^Open$' windowactivate --sync %1", "type --args 1 --delay 20 '" & sPath & "' key Return")
            oForm.cmdBrowse.PerformClick()
            ' The pump lets the load that follows the dialog finish before the boxes are read.
            Pump()

            Assert.Equal(0, Finish(oDialog, 10000))
            Assert.Equal(sPath, oForm.tbFileName.Text)
            Assert.Equal("5", oForm.tbLinesRead.Text)
            ' The MMREF button ends up checked after an MMREF file is picked, and the first
            ' record's row 1 shows the RA type in columns 1 to 2.
            Assert.True(oForm.rbMMREF.Checked)
            Assert.Equal("Submitter Rec|RA|1|2|2", Row(oForm, 1))
        Finally
            CloseForm(oForm)
        End Try
    End Sub

    <Fact>
    Public Sub PickLine_ShowsTheFieldsOfICESARecords()
        Dim oForm As QFDataViewer.QFView = NewForm()
        Try
            LoadFile(oForm, DataFile("icesa.txt"))

            PickLine(oForm, 2)
            Assert.Equal("2", oForm.tbLineSelected.Text)
            Assert.Equal("Ignored Rec", oForm.TextBox1.Text)

            PickLine(oForm, 3)
            ' At, To and Len always agree: 181 - 173 + 1 = 9.
            Assert.Equal("TWC EmployerID|12-345678-9|173|181|9", Row(oForm, 12))
            Assert.Equal("NoWkrs/Wages|1:No|190|190|1", Row(oForm, 15))

            PickLine(oForm, 4)
            Assert.Equal("SSN|012-34-5678|2|10|9", Row(oForm, 2))
            Assert.Equal("Total Wgs|$5,000.00|64|77|14", Row(oForm, 7))
            ' The date is shown formatted, followed by its six raw digits in parentheses.
            Assert.Equal("Hire Date|01/02/26   (010226)|221|226|6", Row(oForm, 16))

            PickLine(oForm, 5)
            Assert.Equal("Tax Rate|-0.027|82|87|6", Row(oForm, 6))
            ' The negative rate on this line is shown in red.
            Assert.Equal(System.Drawing.Color.Red, oForm.TextBox6.ForeColor)
            Assert.Equal("Taxes Due|$10.80|88|100|13", Row(oForm, 7))

            PickLine(oForm, 6)
            Assert.Equal("#Employers|1|12|21|10", Row(oForm, 3))

            PickLine(oForm, 7)
            Assert.Equal("Orig File Name|WAGES_Q1.TXT|81|92|12", Row(oForm, 6))
        Finally
            CloseForm(oForm)
        End Try
    End Sub

    <Fact>
    Public Sub PickLine_ShowsTheFieldsOfMMREFRecords()
        Dim oForm As QFDataViewer.QFView = NewForm()
        Try
            LoadFile(oForm, DataFile("mmref.txt"))

            PickLine(oForm, 1)
            Assert.Equal("Program Type|98: User-written|36|37|2", Row(oForm, 5))
            ' The phone field spans 15 columns, from 423 to 437.
            Assert.Equal("Phone #|(512) 555-1234|423|437|15", Row(oForm, 17))

            PickLine(oForm, 2)
            Assert.Equal("Fed EID|12-3456789|8|16|9", Row(oForm, 16))
            ' After this line is picked, TextBox5's text is red.
            Assert.Equal(System.Drawing.Color.Red, oForm.TextBox5.ForeColor)

            PickLine(oForm, 3)
            Assert.Equal("Taxable Wgs|$4,000.00|214|224|11", Row(oForm, 7))
            ' An MMREF date has eight raw digits and a four-digit year, unlike the six digits of
            ' the ICESA hire date.
            Assert.Equal("Hire Date|01/02/2026   (01022026)|227|234|8", Row(oForm, 13))
            Assert.Equal("End Date|123|235|242|8", Row(oForm, 14))
            ' The End Date value "123" is shown in red.
            Assert.Equal(System.Drawing.Color.Red, oForm.TextBox14.ForeColor)

            PickLine(oForm, 4)
            ' For this record the boxes carry a note, and the At, To and Len boxes stay empty.
            Assert.Equal("NOTE:|This record is not used by QuickFile|||", Row(oForm, 11))

            PickLine(oForm, 5)
            Assert.Equal("Total RS Recs|1|8|16|9", Row(oForm, 2))
        Finally
            CloseForm(oForm)
        End Try
    End Sub

    <Fact>
    Public Sub PickLine_UnknownRecordSwitchesLayoutOnceThenReportsIt()
        Dim oForm As QFDataViewer.QFView = NewForm()
        Try
            LoadFile(oForm, DataFile("unknown.txt"))
            PickLine(oForm, 2)

            ' After one pick, the MMREF button is checked and Textbox11 holds the ICESA error
            ' message, so the layout switched a single time and did not loop between the two
            ' formats.
            Assert.True(oForm.rbMMREF.Checked)
            Assert.Equal("Invalid record type for ICESA format.", oForm.Textbox11.Text)
        Finally
            CloseForm(oForm)
        End Try
    End Sub

    <Fact>
    Public Sub PickLine_ShowsTheFieldsOfQuotedLines()
        Dim oForm As QFDataViewer.QFView = NewForm()
        Try
            LoadFile(oForm, DataFile("quoted.txt"))

            PickLine(oForm, 1)
            Assert.Equal("Submitter", oForm.TextBox1.Text)
            Assert.Equal("FEID", oForm.Label2.Text)
            Assert.Equal("12-3456789", oForm.TextBox2.Text)
            Assert.StartsWith("ACME PAYROLL", oForm.Textbox11.Text)

            PickLine(oForm, 2)
            ' Boxes 4 and 3 are read in that order, so the expected text puts "03" before "2026".
            Assert.Equal("Employer|12-345678-9|03|2026|5|$5,000.00|$4,000.00|0.27|$10.80", String.Join("|", New String() {Box(oForm, 1), Box(oForm, 2), Box(oForm, 4), Box(oForm, 3), Box(oForm, 5), Box(oForm, 6), Box(oForm, 7), Box(oForm, 8), Box(oForm, 9)}))
            Assert.StartsWith("WIDGET CO", oForm.Textbox11.Text)

            ' No delimiter after column 10: the boxes and labels are cleared, and the form goes on.
            PickLine(oForm, 3)
            Assert.Equal("", oForm.TextBox1.Text & oForm.TextBox2.Text & oForm.Label2.Text)
            ' Picking a good line after the cleared one shows that the form still parses lines.
            PickLine(oForm, 1)
            Assert.Equal("Submitter", oForm.TextBox1.Text)
        Finally
            CloseForm(oForm)
        End Try
    End Sub

    <Fact>
    Public Sub FileType_ButtonsReReadThePickedLine()
        Dim oForm As QFDataViewer.QFView = NewForm()
        Try
            LoadFile(oForm, DataFile("icesa.txt"))
            PickLine(oForm, 4)

            oForm.rbMMREF.Checked = True
            Pump()
            Assert.Equal("4", oForm.tbLineSelected.Text)
            Assert.Equal("SSN|012-34-5678|2|10|9", Row(oForm, 2))

            LoadFile(oForm, DataFile("mmref.txt"))
            PickLine(oForm, 3)
            oForm.rbICE.Checked = True
            Pump()
            Assert.Equal("SSN|012-34-5678|10|18|9", Row(oForm, 5))
        Finally
            CloseForm(oForm)
        End Try
    End Sub

    <Fact>
    Public Sub ClickValueBox_MarksTheFieldUntilLeft()
        Dim oForm As QFDataViewer.QFView = NewForm()
        Try
            LoadFile(oForm, DataFile("icesa.txt"))
            PickLine(oForm, 4)

            ClickBox(oForm.TextBox2)
            Assert.Equal("012345678", oForm.RichTextBox1.SelectedText)
            Assert.Equal(System.Drawing.Color.LightGoldenrodYellow, oForm.RichTextBox1.SelectionBackColor)

            Raise(oForm.TextBox2, "OnLeave", System.EventArgs.Empty)
            ' Leaving the box changes the selection's back color to steel blue.
            Assert.Equal(System.Drawing.Color.LightSteelBlue, oForm.RichTextBox1.SelectionBackColor)

            ' A box with no start column marks nothing: the picked line stays selected.
            PickLine(oForm, 2)
            ' TextBox1 on the ignored line has no start column, so the click leaves the earlier
            ' selection in place.
            ClickBox(oForm.TextBox1)
            Assert.StartsWith("BIGNORED", oForm.RichTextBox1.SelectedText)
        Finally
            CloseForm(oForm)
        End Try
    End Sub

    <Fact>
    Public Sub TextSize_FontFollowsTheButton()
        Dim oForm As QFDataViewer.QFView = NewForm()
        Try
            ' Each button's handler runs as Checked is set, so the font size can be read at once,
            ' without a pump.
            oForm.rbTxtSize6.Checked = True
            Assert.Equal(6.0F, oForm.RichTextBox1.Font.Size)
            oForm.rbTxtSize825.Checked = True
            Assert.Equal(8.25F, oForm.RichTextBox1.Font.Size)
            oForm.rbTxtSize10.Checked = True
            Assert.Equal(10.0F, oForm.RichTextBox1.Font.Size)
            oForm.rbTxtSize12.Checked = True
            Assert.Equal(12.0F, oForm.RichTextBox1.Font.Size)
        Finally
            CloseForm(oForm)
        End Try
    End Sub

End Class
