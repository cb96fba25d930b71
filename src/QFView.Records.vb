' Breaks the selected line of a loaded file into labeled fields on this form. Read_ICE and
' Read_MMREF pick fixed column layouts by the record type in the first one or two characters, and
' Read_QFH scans for delimiters in lines that begin with a double quote. Each fixed field goes
' through FillBoxGroup, which writes the field name to Label n, the value to TextBox n, and the
' start column, end column and length to TextBox n+20, n+40 and n+60. Clicking TextBox n reads
' those boxes back in MarkText to highlight the field in RichTextBox1, and leaving the box
' recolors that selection. The readers share RTBLineText, priorRecType and switchSet, and checking
' rbICE or rbMMREF raises rbCheckedChanged, which calls SelectCurrentLine again. Option Compare
' Text makes the string comparisons and Select Case matches here case-insensitive, so a line
' starting with "q" or "rs" gets the same layout as "Q" or "RS".
Option Compare Text

Partial Public Class QFView
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows one ICESA-layout line by filling boxes from fixed 1-based columns chosen by the first
    ''' character. Column 1 is the first character of RTBLineText, as Mid counts.
    ''' </summary>
    Private Sub Read_ICE(ByVal lineStart As Integer, ByVal lineLength As Int16)

        ' With Resume Next below, a statement here that raises is skipped and the next one runs,
        ' so one failure does not stop the rest of the record from being shown.
        On Error GoTo err_Read_ICE

        ' An empty line gives an empty type and falls to Case Else.
        Dim thisRtype As String = Mid(RTBLineText, 1, 1)
        ' This reader clears all labels and boxes on every line, so no field from the previous
        ' record lingers.
        ClearLabels()
        ClearBoxes()
        Label1.Text = "Record Type"

        ' Setting Checked raises rbCheckedChanged only when the button was not already checked.
        Select Case thisRtype
            Case "Q", "A", "B", "E", "S", "T", "F"
                rbICE.Checked = True
        End Select

        Select Case thisRtype
            Case "Q"
                FillBoxGroup(1, "QuickFile Header", 1, 1)
                FillBoxGroup(2, "Version", 10, 10)
                FillBoxGroup(3, "Upload File Name", 21, 22)
                FillBoxGroup(4, "Date/Time", 46, 20)
                FillBoxGroup(5, "Windows Ver.", 68, 13)
                ' InStr gives the column of the first "*" at or after column 81, and subtracting 1
                ' gives the name's last column. Example: a "*" at column 100 gives 99, and the
                ' length below is 99 - 80 = 19, covering columns 81 to 99. With no "*", InStr
                ' returns 0 and the length becomes -81, so FillBoxGroup's error exit leaves only
                ' label 6 filled.
                Dim eoFileName As Int16 = InStr(81, RTBLineText, "*", vbTextCompare) - 1
                FillBoxGroup(6, "Orig File Name", 81, eoFileName - 80)

            Case "A"
                FillBoxGroup(1, "Submitter Rec", 1, 1)
                FillBoxGroup(2, "Year", 2, 4)
                FillBoxGroup(3, "FEID", 6, 9, "FmtFEID")
                FillBoxGroup(4, "Transmtr", 24, 50)
                FillBoxGroup(5, "Address", 74, 40)
                FillBoxGroup(6, "City", 114, 25)
                FillBoxGroup(7, "State", 139, 2)
                FillBoxGroup(8, "Zip", 154, 10)
                FillBoxGroup(11, "Contact", 164, 30)
                FillBoxGroup(12, "Phone #", 194, 14, "FmtPhone")
                FillBoxGroup(13, "Service Agent ID", 221, 9)
                FillBoxGroup(14, "Alloc Remit Total", 230, 13, "FmtDollars")
                Exit Sub

            Case "B"
                Label1.Text = "Record Type"
                TextBox1.Text = "Ignored Rec"
                Exit Sub

            Case "E"
                FillBoxGroup(1, "Employer Rec", 1, 1)
                FillBoxGroup(2, "Year", 2, 4)
                FillBoxGroup(3, "Fed EID", 6, 9, "FmtFEID")
                FillBoxGroup(4, "Employer Name", 24, 50)
                FillBoxGroup(5, "Street Addr", 74, 40)
                FillBoxGroup(6, "City", 114, 25)
                FillBoxGroup(7, "State", 139, 2)
                FillBoxGroup(8, "Zip5 Cd", 154, 5)
                FillBoxGroup(9, "Zip+4 ext", 149, 5)
                FillBoxGroup(11, "State Cd", 171, 2)
                FillBoxGroup(12, "TWC EmployerID", 173, 9, "FmtTWC")
                FillBoxGroup(13, "NAICS cd", 182, 6)
                FillBoxGroup(14, "Qtr End Mo.", 188, 2)
                FillBoxGroup(15, "NoWkrs/Wages", 190, 1, "FmtNoYes")
                Exit Sub

            Case "S"
                FillBoxGroup(1, "Wage Rec (C4)", 1, 1)
                FillBoxGroup(2, "SSN", 2, 9, "FmtSSN")
                FillBoxGroup(3, "Last Name", 11, 20)
                FillBoxGroup(4, "First Name", 31, 12)
                FillBoxGroup(5, "Mid Init", 43, 1)
                FillBoxGroup(6, "State Cd", 44, 2)
                FillBoxGroup(7, "Total Wgs", 64, 14, "FmtDollars")
                FillBoxGroup(8, "Taxable Wgs", 92, 14, "FmtDollars")
                FillBoxGroup(11, "TWC EID", 147, 9, "FmtTWC")
                FillBoxGroup(12, "NAICS cd", 156, 6)
                FillBoxGroup(13, "Employment/Mo", 212, 3)
                FillBoxGroup(14, "Qtr End Mo.", 215, 2)
                FillBoxGroup(15, "Year", 217, 4)
                FillBoxGroup(16, "Hire Date", 221, 6, "FmtDate")
                FillBoxGroup(17, "End Date", 227, 6, "FmtDate")

            Case "T"
                FillBoxGroup(1, "Total Rec (C3)", 1, 1)
                FillBoxGroup(2, "Employees", 2, 7, "FmtStd")
                FillBoxGroup(4, "Total Wgs", 27, 14, "FmtDollars")
                FillBoxGroup(5, "Taxable Wgs", 55, 14, "FmtDollars")
                FillBoxGroup(6, "Tax Rate", 82, 6)
                ' FillBoxGroup resets the color to black on every fill, so the red mark for a
                ' negative rate must come right after box 6 is filled. Val reads the displayed
                ' text, which for this unformatted field is the trimmed raw slice: "-01.50" gives
                ' -1.5 and turns red.
                If Val(TextBox6.Text) < 0 Then TextBox6.ForeColor = Color.Red
                FillBoxGroup(7, "Taxes Due", 88, 13, "FmtDollars")
                FillBoxGroup(11, "M1 Employees", 227, 7, "FmtStd")
                FillBoxGroup(12, "M2 Employees", 234, 7, "FmtStd")
                FillBoxGroup(13, "M3 Employees", 241, 7, "FmtStd")
                FillBoxGroup(14, "County Code", 248, 3)
                FillBoxGroup(15, "OutOfCnty Emps", 251, 7, "FmtStd")

            Case "F"
                FillBoxGroup(1, "Final Rec", 1, 1)
                FillBoxGroup(2, "Employees", 2, 10, "FmtStd")
                FillBoxGroup(3, "#Employers", 12, 10, "FmtStd")
                FillBoxGroup(4, "Total Wgs", 41, 15, "FmtDollars")
                FillBoxGroup(5, "Taxable Wgs", 71, 15, "FmtDollars")

            Case Else
                ' The first unknown type sets switchSet and checks rbMMREF. That raises
                ' rbCheckedChanged, which calls SelectCurrentLine again, and Refresh repaints the
                ' form at once. Read_MMREF does the mirror image, and once switchSet is True a
                ' second miss shows the message instead of switching again.
                If Not switchSet Then
                    switchSet = True
                    rbMMREF.Checked = True
                    Me.Refresh()
                Else
                    Textbox11.Text = "Invalid record type for ICESA format."
                    Exit Sub
                End If

        End Select

        Exit Sub

err_Read_ICE:

        ' Execution continues with the statement after the one that failed.
        Resume Next

    End Sub

    ''' <summary>
    ''' Shows one MMREF-layout line, chosen by its first two characters; box numbers and columns
    ''' differ for each type.
    ''' </summary>
    Private Sub Read_MMREF(ByVal lineStart As Integer, ByVal lineLength As Int16)

        On Error GoTo err_ReadMMREF

        ' An empty or one-character line gives a type that matches no case below.
        Dim thisRtype As String = Mid(RTBLineText, 1, 2)

        '' Only clear the labels and textboxes when the rec type changes
        If thisRtype <> priorRecType Then
            ' The comparison above ignores case, so "rs" after "RS" keeps the boxes. A repeated
            ' type refills the same boxes, since FillBoxGroup overwrites all four boxes of each
            ' field it handles.
            ClearLabels()
            ClearBoxes()
        End If
        priorRecType = thisRtype
        Label1.Text = "Record Type"

        Select Case thisRtype
            Case "RA", "RE", "RS", "RT", "RF"
                rbMMREF.Checked = True
        End Select

        Select Case thisRtype
            Case "RA"
                FillBoxGroup(1, "Submitter Rec", 1, 2)
                FillBoxGroup(2, "FEID", 3, 9, "FmtFEID")
                FillBoxGroup(5, "Program Type", 36, 2, "FmtPgmDevlpr")
                FillBoxGroup(11, "Transmitter", 38, 57)
                FillBoxGroup(12, "Address", 95, 22)
                FillBoxGroup(13, "City", 139, 22)
                FillBoxGroup(14, "State", 161, 2)
                FillBoxGroup(15, "Zip", 163, 9)
                FillBoxGroup(16, "Contact", 396, 27)
                FillBoxGroup(17, "Phone #", 423, 15, "FmtPhone")
                FillBoxGroup(18, "Email", 446, 40)

            Case "RE"
                FillBoxGroup(1, "Employer Rec", 1, 2)
                FillBoxGroup(2, "TWC EmployerID", 300, 9)
                FillBoxGroup(3, "Year", 3, 4)
                FillBoxGroup(4, "Qtr End Mo.", 309, 2)
                FillBoxGroup(5, "Tax Rate", 316, 5)
                ' This follows the same red rule as the ICESA tax rate. The check comes after the
                ' fill because FillBoxGroup sets the color back to black.
                If Val(TextBox5.Text) < 0 Then TextBox5.ForeColor = Color.Red
                FillBoxGroup(6, "NAICS cd", 322, 6)
                FillBoxGroup(11, "Employer Name", 40, 57)
                FillBoxGroup(12, "Address", 119, 22)
                FillBoxGroup(13, "City", 141, 22)
                FillBoxGroup(14, "State", 163, 2)
                FillBoxGroup(15, "Zip Cd", 165, 9)
                FillBoxGroup(16, "Fed EID", 8, 9, "FmtFEID")

            Case "RS"
                FillBoxGroup(1, "Wage Rec", 1, 2)
                FillBoxGroup(2, "TWC EmployerID", 248, 20)
                FillBoxGroup(3, "Year", 199, 4)
                FillBoxGroup(4, "Qtr End Mo.", 197, 2)
                FillBoxGroup(5, "SSN", 10, 9, "FmtSSN")
                FillBoxGroup(6, "Total Wgs", 203, 11, "FmtDollars")
                FillBoxGroup(7, "Taxable Wgs", 214, 11, "FmtDollars")
                FillBoxGroup(8, "Last Name", 49, 20)
                FillBoxGroup(9, "First Name", 19, 15)
                FillBoxGroup(10, "MI", 34, 1)
                FillBoxGroup(11, "StateCd", 3, 2)
                FillBoxGroup(13, "Hire Date", 227, 8, "FmtDate8")
                FillBoxGroup(14, "End Date", 235, 8, "FmtDate8")
                ' A formatted date is always longer than 10 characters: MM/DD/YYYY plus the raw
                ' value in parentheses. A length from 1 to 9 means FillBoxGroup exited before
                ' writing the formatted text, as when FmtDate8 raises for a value under seven
                ' digits, so the box still holds the raw slice and turns red. A line too short to
                ' reach column 235 leaves the box empty and uncolored.
                If TextBox14.TextLength > 0 And TextBox14.TextLength < 10 Then TextBox14.ForeColor = Color.Red
                FillBoxGroup(15, "Weeks worked", 225, 2)
                FillBoxGroup(16, "Hours worked", 338, 3)
                FillBoxGroup(17, "County Code", 341, 3)
                FillBoxGroup(18, "NAICS cd", 345, 6)
                FillBoxGroup(19, "BLS Estab ID", 352, 10)
                FillBoxGroup(20, "Unit Nbr", 363, 5)

            Case "RT"
                FillBoxGroup(1, "Total Rec", 1, 2)
                Label11.Text = "NOTE:"
                Textbox11.Text = "This record is not used by QuickFile"

            Case "RF"
                FillBoxGroup(1, "Final Rec", 1, 2)
                FillBoxGroup(2, "Total RS Recs", 8, 9, "FmtStd")
                Label11.Text = "NOTE:"
                Textbox11.Text = "This record is ignored by QuickFile"
                Exit Sub

            Case Else
                ' This mirrors the Case Else in Read_ICE. The first unknown type switches to the
                ' ICESA reader through rbICE, and the second shows the message.
                If Not switchSet Then
                    switchSet = True
                    rbICE.Checked = True
                    Me.Refresh()
                Else
                    Textbox11.Text = "Invalid record type."
                    Exit Sub
                End If

        End Select

        Exit Sub

err_ReadMMREF:

        ' Errors inside FillBoxGroup are handled there and never reach this handler. After the
        ' message, Resume Next continues with the following statement.
        MsgBox("Error encountered with the " & thisRtype & " record. The field causing the error is the Last labeled and blank textbox.")
        Resume Next

    End Sub

    ''' <summary>
    ''' Reads lines that start with a double quote, splitting fields on the character at column 11
    ''' rather than on fixed columns. It does not clear the boxes or fill the position boxes. It has
    ''' no error handler, so a missing delimiter makes Mid raise to the caller.
    ''' </summary>
    Private Sub Read_QFH()

        ' Only process if rectype is "

        If Mid(RTBLineText, 1, 1) <> """" Then Exit Sub

        ' Columns 2 to 10 hold the nine-letter word, compared without regard to case.
        If Mid(RTBLineText, 2, 9) = "Submitter" Then
            Dim delim As String
            Dim eoFieldPos As Int16

            ' Whatever character follows that word serves as the delimiter for the rest of the
            ' line.
            delim = Mid(RTBLineText, 11, 1)

            TextBox1.Text = Mid(RTBLineText, 2, 9)
            eoFieldPos = InStr(12, RTBLineText, delim, vbTextCompare)

            Label2.Text = "FEID"
            ' The FEID is the text from column 12 up to the next delimiter. Example: a nine-digit
            ' FEID in columns 12 to 20 puts the delimiter at 21, so the length is 21 - 12 = 9.
            TextBox2.Text = FmtFEID(Val(Mid(RTBLineText, 12, eoFieldPos - 12)))

            ' The remainder starts at the fixed column 22, which follows the delimiter only when
            ' the FEID is nine characters. It stops two characters before the end of the line: 22
            ' + (Len - 23) - 1 = Len - 2.
            Textbox11.Text = Mid(RTBLineText, 22, Len(RTBLineText) - 23)

        Else

            Dim delim As String
            Dim eoFieldPos As Int16
            Dim iFieldPos As Int16 = 11

            TextBox1.Text = "Employer"
            Label2.Text = "TWC EID"
            Label5.Text = "Employees"
            Label8.Text = "Tax Rate"
            Label9.Text = "Tax Due"

            ' The employer ID is the fixed nine characters at columns 2 to 10, and column 11 is
            ' its delimiter.
            delim = Mid(RTBLineText, 11, 1)
            TextBox2.Text = FmtTWC(Mid(RTBLineText, 2, 9))

            ' Each block finds the next delimiter after the current one and takes the characters
            ' between them. Example: delimiters at 11 and 17 give fldLen = 17 - 11 - 1 = 5,
            ' covering columns 12 to 16. The fields fill boxes in the order 4, 3, 5, 6, 7, 8, 9.
            eoFieldPos = InStr(iFieldPos + 1, RTBLineText, delim, vbTextCompare)
            fldLen = eoFieldPos - iFieldPos - 1
            TextBox4.Text = Mid(RTBLineText, iFieldPos + 1, fldLen)

            iFieldPos = eoFieldPos
            eoFieldPos = InStr(iFieldPos + 1, RTBLineText, delim, vbTextCompare)
            fldLen = eoFieldPos - iFieldPos - 1
            TextBox3.Text = Mid(RTBLineText, iFieldPos + 1, fldLen)

            iFieldPos = eoFieldPos
            eoFieldPos = InStr(iFieldPos + 1, RTBLineText, delim, vbTextCompare)
            fldLen = eoFieldPos - iFieldPos - 1
            TextBox5.Text = Mid(RTBLineText, iFieldPos + 1, fldLen)

            iFieldPos = eoFieldPos
            eoFieldPos = InStr(iFieldPos + 1, RTBLineText, delim, vbTextCompare)
            fldLen = eoFieldPos - iFieldPos - 1
            ' FmtDollars takes a Double, so the field text is converted implicitly and a
            ' non-numeric or empty field raises here.
            TextBox6.Text = FmtDollars(Mid(RTBLineText, iFieldPos + 1, fldLen))

            iFieldPos = eoFieldPos
            eoFieldPos = InStr(iFieldPos + 1, RTBLineText, delim, vbTextCompare)
            fldLen = eoFieldPos - iFieldPos - 1
            TextBox7.Text = FmtDollars(Mid(RTBLineText, iFieldPos + 1, fldLen))

            iFieldPos = eoFieldPos
            eoFieldPos = InStr(iFieldPos + 1, RTBLineText, delim, vbTextCompare)
            fldLen = eoFieldPos - iFieldPos - 1
            TextBox8.Text = Mid(RTBLineText, iFieldPos + 1, fldLen)

            iFieldPos = eoFieldPos
            eoFieldPos = InStr(iFieldPos + 1, RTBLineText, delim, vbTextCompare)
            fldLen = eoFieldPos - iFieldPos - 1
            TextBox9.Text = FmtDollars(Mid(RTBLineText, iFieldPos + 1, fldLen))

            iFieldPos = eoFieldPos
            ' Everything after the last scanned delimiter goes to box 11, again ending two
            ' characters before the end of the line.
            Textbox11.Text = Mid(RTBLineText, iFieldPos + 1, Len(RTBLineText) - iFieldPos - 2)

        End If

    End Sub

    ''' <summary>
    ''' Shows one fixed-width field, finding controls by name from iTextBoxNo. Example: (7, "Total
    ''' Wgs", 64, 14) writes 64, 77 and 14 to TextBox27, TextBox47 and TextBox67, which MarkText
    ''' reads back later.
    ''' </summary>
    Private Sub FillBoxGroup(ByVal iTextBoxNo As Int16, ByVal sDesc As String, ByVal iPosition As Int16, ByVal iLen As Int16, Optional ByVal sFmt As String = "")

        Dim sLbl As String = "Label" & iTextBoxNo
        Dim sBoxSrc As String = "TextBox" & iTextBoxNo
        ' Addition binds tighter than &, so box 7 gives "TextBox27", not "TextBox720".
        Dim sBoxPos As String = "TextBox" & iTextBoxNo + 20
        Dim sBoxEndPos As String = "TextBox" & iTextBoxNo + 40
        Dim sBoxLen As String = "TextBox" & iTextBoxNo + 60

        On Error GoTo err_FillBoxGroup

        Dim uStringToNumber As String

        ' Lookup by name in Controls ignores case, so "TextBox11" finds the control declared as
        ' Textbox11. A name with no control returns Nothing, the .Text access raises, and the
        ' handler exits with the earlier writes kept.
        Me.Controls(sLbl).Text = sDesc
        ' The raw slice is shown first and replaced by the formatted text at the end, so it stays
        ' visible if a formatter raises. Mid returns only what is left of the line, or an empty
        ' string, when the line ends before the field.
        Me.Controls(sBoxSrc).Text = Mid(RTBLineText, iPosition, iLen)
        ' Clears any red mark left by an earlier record, so callers must color a box only after
        ' filling it.
        Me.Controls(sBoxSrc).ForeColor = Color.Black
        Me.Controls(sBoxPos).Text = iPosition
        Me.Controls(sBoxEndPos).Text = iPosition + iLen - 1
        Me.Controls(sBoxLen).Text = iLen

        uStringToNumber = Trim(Mid(RTBLineText, iPosition, iLen))
        ' Val reads leading digits and stops at the first character it cannot use; "12AB" gives
        ' 12, and an empty field gives 0. The Int64 copy feeds the ID and date formats, and the
        ' Double feeds counts and dollar amounts.
        Dim uNum As Int64 = Val(uStringToNumber)
        Dim uDouble As Double = Val(uStringToNumber)

        Dim displayData As String = uStringToNumber

        Select Case sFmt
            Case "FmtDate"
                ' Example: "123199" becomes "12/31/99   (123199)". The 0 placeholders restore
                ' leading zeros that Val dropped, so "010124" shows as "01/01/24".
                displayData = Format(uNum, "00/00/00") & "   (" & uStringToNumber & ")"

            Case "FmtDate8"
                displayData = FmtDate8(uNum) & "   (" & uStringToNumber & ")"

            Case "FmtTWC"
                displayData = FmtTWC(uNum)

            Case "FmtFEID"
                displayData = FmtFEID(uNum)

            Case "FmtSSN"
                displayData = FmtSSN(uNum)

            Case "FmtPhone"
                displayData = FmtPhone(uNum)

            Case "FmtStd"
                displayData = FmtStd(uDouble)

            Case "FmtDollars"
                displayData = FmtDollars(uDouble)

            ' "0" shows "0:Yes" and "1" shows "1:No"; any other trimmed value, empty included,
            ' gets the error marker.
            Case "FmtNoYes"
                Select Case uStringToNumber
                    Case " ", "0"
                        displayData = uStringToNumber & ":Yes"
                    Case "1"
                        displayData = uStringToNumber & ":No"
                    Case Else
                        displayData = uStringToNumber & " : *Error*"
                End Select

            ' Only 98 and 99 get descriptions; other codes keep the trimmed raw text.
            Case "FmtPgmDevlpr"
                Select Case uStringToNumber
                    Case "98"
                        displayData = "98: User-written"
                    Case "99"
                        displayData = "99: Commercial"
                End Select

        End Select

        ' Form.ActiveForm is whichever form of the application is active at the moment. If this
        ' write raises, the raw slice written above remains.
        ActiveForm.Controls("TextBox" & iTextBoxNo).Text = displayData

        Exit Sub

err_FillBoxGroup:

        ' Any error ends the fill quietly, and writes already made stay on the form.
        Exit Sub

    End Sub

    ''' <summary>
    ''' Clears the 20 field names. With no error handler, a missing label raises to the caller.
    ''' </summary>
    Private Sub ClearLabels()
        Dim iTextBoxNo As Int16

        For iTextBoxNo = 1 To 20
            Me.Controls("Label" & iTextBoxNo).Text = ""
        Next

    End Sub

    ''' <summary>
    ''' Clears value boxes 1 to 20 and their start, end and length boxes 21 to 80. Resume Next skips
    ''' any name without a control.
    ''' </summary>
    Private Sub ClearBoxes()
        Dim iTextBoxNo As Int16

        On Error Resume Next

        For iTextBoxNo = 1 To 80
            ActiveForm.Controls("TextBox" & iTextBoxNo).Text = ""
        Next

    End Sub

    ''' <summary>
    ''' Clears only the start, end and length boxes, leaving the values in boxes 1 to 20.
    ''' </summary>
    Private Sub ClearPositionBoxes()
        Dim iTextBoxNo As Int16

        For iTextBoxNo = 21 To 80
            ActiveForm.Controls("TextBox" & iTextBoxNo).Text = ""
        Next
    End Sub

    Private Sub RichTextBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RichTextBox1.MouseClick

        SelectCurrentLine()
    End Sub

    ''' <summary>
    ''' KeyUp fires for every key released, arrow keys included, so moving through the text by
    ''' keyboard reaches SelectCurrentLine just as clicks do.
    ''' </summary>
    Private Sub RichTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RichTextBox1.KeyUp

        SelectCurrentLine()

    End Sub

    ''' <summary>
    ''' Switching between buttons of one group raises CheckedChanged on both the cleared and the
    ''' newly set button, so this runs twice per switch. Only rbICE and rbMMREF change buttonName
    ''' and thisFileType; rbCSV and rbOther keep the previous values and just call
    ''' SelectCurrentLine.
    ''' </summary>
    Private Sub rbCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOther.CheckedChanged, rbCSV.CheckedChanged, rbMMREF.CheckedChanged, rbICE.CheckedChanged

        On Error Resume Next

        If rbICE.Checked Then
            buttonName = "ICESA"
            thisFileType = "ICE"
        End If
        If rbMMREF.Checked Then
            buttonName = "MMREF"
            thisFileType = "TXT"
        End If

        SelectCurrentLine()
    End Sub

    ''' <summary>
    ''' Pads to nine digits: 123456789 gives "123-45-6789" and 12345678 gives "012-34-5678".
    ''' </summary>
    Public Function FmtSSN(ByVal thisNum As Double) As String
        Dim sSSNFmt As String
        sSSNFmt = Format(thisNum, "000-00-0000")
        Return sSSNFmt
    End Function

    ''' <summary>
    ''' 123456789 gives "12-3456789", and shorter numbers are padded with leading zeros.
    ''' </summary>
    Public Function FmtFEID(ByVal thisNum As Double) As String
        Dim sFEID As String
        sFEID = Format(thisNum, "00-0000000")
        Return sFEID
    End Function

    ''' <summary>
    ''' 123456789 gives "12-345678-9".
    ''' </summary>
    Public Function FmtTWC(ByVal thisNum As Double) As String
        Dim sTWCAcct As String
        sTWCAcct = Format(thisNum, "00-000000-0")
        Return sTWCAcct
    End Function

    ''' <summary>
    ''' Rounds to a whole number with thousands separators: 1234567 gives "1,234,567".
    ''' </summary>
    Public Function FmtStd(ByVal thisNum As Double) As String
        Dim sEmpCnt As String
        sEmpCnt = Format(thisNum, "#,##0")
        Return sEmpCnt
    End Function

    ''' <summary>
    ''' The field holds cents, so the value is divided by 100 before the current culture's currency
    ''' format is applied. Example: 1234567 gives "$12,345.67" under en-US.
    ''' </summary>
    Public Function FmtDollars(ByVal thisNum As Double) As String
        Dim sDollars As String
        sDollars = Format(thisNum / 100, "Currency")
        Return sDollars
    End Function

    ''' <summary>
    ''' 5125551234 gives "(512) 555-1234". Digits beyond ten spill into the area code, so
    ''' 15125551234 gives "(1512) 555-1234".
    ''' </summary>
    Public Function FmtPhone(ByVal thisNum As Double) As String
        Dim sPhone As String
        sPhone = Format(thisNum, "(000) 000-0000")
        Return sPhone
    End Function

    ''' <summary>
    ''' Turns an MMDDYYYY number into "MM/DD/YYYY". Converting to a string drops a leading zero, so
    ''' one "0" is put back and the last eight characters are kept. Example: 1012024 becomes
    ''' "01012024", then "01/01/2024"; 12312023 becomes "012312023", trimmed to "12312023". A value
    ''' under seven digits leaves fewer than eight characters, and Substring raises to the caller.
    ''' </summary>
    Public Function FmtDate8(ByVal thisNum As Double) As String
        Dim sDate8 As String
        Dim uNum As String = thisNum

        uNum = "0" & uNum
        uNum = uNum.Substring(Len(uNum) - 8)
        sDate8 = uNum.Substring(0, 2) + "/" + uNum.Substring(2, 2) + "/" + uNum.Substring(4, 4)

        Return sDate8

    End Function

    ''' <summary>
    ''' Highlights the field behind box iBoxNumber in RichTextBox1, using the start column and
    ''' length that FillBoxGroup stored in boxes n+20 and n+60.
    ''' </summary>
    Private Sub MarkText(ByVal iBoxNumber As Int16)
        Dim sBoxPos As String
        Dim sBoxLen As String
        Dim iBoxPos As Int16
        Dim iBoxLen As Int16

        ' An empty start box means no fixed field was filled for this box, so there is nothing to
        ' mark.
        If ActiveForm.Controls("TextBox" & (iBoxNumber + 20)).Text = "" Then Exit Sub

        sBoxPos = "TextBox" & iBoxNumber + 20
        sBoxLen = "TextBox" & iBoxNumber + 60
        ' Subtracting 1 turns the 1-based Mid column into a 0-based offset from thisLineStartsAt.
        iBoxPos = ActiveForm.Controls(sBoxPos).Text - 1
        iBoxLen = CInt(ActiveForm.Controls(sBoxLen).Text)

        ' Example: column 64 and length 14 with thisLineStartsAt = 500 selects characters 563 to
        ' 576.
        RichTextBox1.Select(thisLineStartsAt + iBoxPos, iBoxLen)
        RichTextBox1.SelectionBackColor = Color.LightGoldenrodYellow
        RichTextBox1.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' Recolors whatever is selected in RichTextBox1 when it runs. That is still the field MarkText
    ''' selected, unless the selection has moved.
    ''' </summary>
    Private Sub UnMarkText()
        RichTextBox1.SelectionBackColor = Color.LightSteelBlue
    End Sub

    ''' <summary>
    ''' Each of boxes 1 to 20 has its own click handler, which passes its number to MarkText.
    ''' </summary>
    Private Sub TextBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseClick
        MarkText(1)
    End Sub

    Private Sub TextBox2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox2.MouseClick
        MarkText(2)
    End Sub

    Private Sub TextBox3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox3.MouseClick
        MarkText(3)
    End Sub

    Private Sub TextBox4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox4.MouseClick
        MarkText(4)
    End Sub

    Private Sub TextBox5_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox5.MouseClick
        MarkText(5)
    End Sub

    Private Sub TextBox6_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox6.MouseClick
        MarkText(6)
    End Sub

    Private Sub TextBox7_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox7.MouseClick
        MarkText(7)
    End Sub

    Private Sub TextBox8_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox8.MouseClick
        MarkText(8)
    End Sub

    Private Sub TextBox9_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox9.MouseClick
        MarkText(9)
    End Sub

    Private Sub TextBox10_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox10.MouseClick
        MarkText(10)
    End Sub

    Private Sub TextBox11_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Textbox11.MouseClick
        MarkText(11)
    End Sub

    Private Sub TextBox12_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox12.MouseClick
        MarkText(12)
    End Sub

    Private Sub TextBox13_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox13.MouseClick
        MarkText(13)
    End Sub

    Private Sub TextBox14_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox14.MouseClick
        MarkText(14)
    End Sub

    Private Sub TextBox15_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox15.MouseClick
        MarkText(15)
    End Sub

    Private Sub TextBox16_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox16.MouseClick
        MarkText(16)
    End Sub

    Private Sub TextBox17_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox17.MouseClick
        MarkText(17)
    End Sub

    Private Sub TextBox18_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox18.MouseClick
        MarkText(18)
    End Sub

    Private Sub TextBox19_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox19.MouseClick
        MarkText(19)
    End Sub

    Private Sub TextBox20_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox20.MouseClick
        MarkText(20)
    End Sub

    ''' <summary>
    ''' All twenty value boxes share this handler, so leaving any of them recolors the highlighted
    ''' field.
    ''' </summary>
    Private Sub TextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Leave, TextBox2.Leave, TextBox3.Leave, TextBox4.Leave, TextBox5.Leave, TextBox6.Leave, TextBox7.Leave, TextBox8.Leave, TextBox9.Leave, TextBox10.Leave, Textbox11.Leave, TextBox12.Leave, TextBox13.Leave, TextBox14.Leave, TextBox15.Leave, TextBox16.Leave, TextBox17.Leave, TextBox18.Leave, TextBox20.Leave, TextBox19.Leave
        UnMarkText()
    End Sub

    ''' <summary>
    ''' Each size button rebuilds the font from the current family at a fixed size, always in
    ''' Regular style.
    ''' </summary>
    Private Sub rbTxtSize6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbTxtSize6.CheckedChanged
        RichTextBox1.Font = New Font(RichTextBox1.Font.FontFamily, 6, FontStyle.Regular)
    End Sub

    Private Sub rbTxtSize825_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbTxtSize825.CheckedChanged
        RichTextBox1.Font = New Font(RichTextBox1.Font.FontFamily, 8.25, FontStyle.Regular)
    End Sub

    Private Sub rbTxtSize10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbTxtSize10.CheckedChanged
        RichTextBox1.Font = New Font(RichTextBox1.Font.FontFamily, 10, FontStyle.Regular)
    End Sub

    Private Sub rbTxtSize12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbTxtSize12.CheckedChanged
        RichTextBox1.Font = New Font(RichTextBox1.Font.FontFamily, 12, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, without raising the form's closing events.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        End
    End Sub

    ''' <summary>
    ''' GetCommandLineArgs puts the program path at index 0, so index 1 is the first argument. When
    ''' that argument is present, it is shown in tbFileName and passed to LoadRTB.
    ''' </summary>
    Private Sub QFViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sCmdArg As String()
        ' This handler is called only when the dialog is loaded. 
        sCmdArg = System.Environment.GetCommandLineArgs

        If sCmdArg.Length > 1 Then
            tbFileName.Text = sCmdArg(1)
            LoadRTB(tbFileName.Text, False)
        End If
    End Sub

End Class
