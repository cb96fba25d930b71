Imports System.Reflection

''' <summary>
''' Test helper: shows a QFView, makes it the active form as the window manager does, and raises
''' its controls' events as a click or a key would, so the form's own handlers run.
''' </summary>
Friend Module FormDriver

    Friend Const TITLE As String = "QuickFile Data Viewer II"

    Friend Function DataFile(ByVal sName As String) As String
        Return System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "data", sName)
    End Function

    Friend Sub Pump()
        Dim iPass As Integer
        For iPass = 1 To 20
            System.Windows.Forms.Application.DoEvents()
            System.Threading.Thread.Sleep(5)
        Next
    End Sub

    ''' <summary>
    ''' FillBoxGroup, ClearBoxes and MarkText write through Form.ActiveForm, so the form must be
    ''' the active one before a line is read.
    ''' </summary>
    Friend Function ShowForm(ByVal oForm As QFDataViewer.QFView) As QFDataViewer.QFView
        Dim dtUntil As DateTime = DateTime.Now.AddSeconds(15)

        oForm.Show()
        Do
            oForm.Activate()
            Pump()
        Loop Until System.Windows.Forms.Form.ActiveForm Is oForm Or DateTime.Now > dtUntil
        Assert.Same(oForm, System.Windows.Forms.Form.ActiveForm)
        Return oForm
    End Function

    Friend Function NewForm() As QFDataViewer.QFView
        Return ShowForm(New QFDataViewer.QFView)
    End Function

    ''' <summary>
    ''' Mono destroys a disposed form's window only when its thread handles the messages: a form
    ''' left on the screen would take the keys meant for the next test's windows.
    ''' </summary>
    Friend Sub CloseForm(ByVal oForm As QFDataViewer.QFView)
        oForm.Dispose()
        Pump()
    End Sub

    Friend Sub Raise(ByVal oControl As System.Windows.Forms.Control, ByVal sOnEvent As String, ByVal oArgs As System.EventArgs)
        Dim oMethod As MethodInfo = GetType(System.Windows.Forms.Control).GetMethod(sOnEvent, BindingFlags.Instance Or BindingFlags.NonPublic)

        oMethod.Invoke(oControl, New Object() {oArgs})
        Pump()
    End Sub

    ''' <summary>
    ''' Loads a file as the Show All Rows button does.
    ''' </summary>
    Friend Sub LoadFile(ByVal oForm As QFDataViewer.QFView, ByVal sPath As String)
        oForm.tbFileName.Text = sPath
        oForm.cmdShowAll.PerformClick()
        Pump()
    End Sub

    ''' <summary>
    ''' Puts the caret at the start of a line (1-based) and releases a key there, as a person
    ''' picking the line does.
    ''' </summary>
    Friend Sub PickLine(ByVal oForm As QFDataViewer.QFView, ByVal iLine As Integer)
        oForm.RichTextBox1.Select(oForm.RichTextBox1.GetFirstCharIndexFromLine(iLine - 1), 0)
        Raise(oForm.RichTextBox1, "OnKeyUp", New System.Windows.Forms.KeyEventArgs(System.Windows.Forms.Keys.Down))
    End Sub

    Friend Sub ClickBox(ByVal oBox As System.Windows.Forms.Control)
        Raise(oBox, "OnMouseClick", New System.Windows.Forms.MouseEventArgs(System.Windows.Forms.MouseButtons.Left, 1, 2, 2, 0))
    End Sub

    ''' <summary>
    ''' Starts xdotool with these arguments: a window found with --sync gets the commands that
    ''' follow.
    ''' </summary>
    Friend Function Xdo(ByVal sArgs As String) As System.Diagnostics.Process
        Return System.Diagnostics.Process.Start("xdotool", sArgs)
    End Function

    ''' <summary>
    ''' Runs xdotool with these arguments (names in single quotes) until it succeeds: a search fails
    ''' on a window that Mono destroys meanwhile. The keys, if any, then go where the focus is, not
    ''' to the window found: a window that closes on a key's press fails the key's release.
    ''' </summary>
    Friend Function XdoUntilDone(ByVal sArgs As String, Optional ByVal sKeys As String = "") As System.Diagnostics.Process
        Return System.Diagnostics.Process.Start("bash", "-c ""until timeout 20 xdotool " & sArgs & "; do sleep 0.2; done" & If(sKeys = "", "", "; xdotool " & sKeys) & """")
    End Function

    ''' <summary>
    ''' Waits for a window of that title and presses Return in it, so that a message box that
    ''' blocks the form's thread gets closed.
    ''' </summary>
    Friend Function Closer(ByVal sTitle As String) As System.Diagnostics.Process
        Return XdoUntilDone("search --sync --onlyvisible --name '" & sTitle & "' windowactivate --sync %1", "key Return")
    End Function

    ''' <summary>
    ''' The exit code of a process, or -1 when it has not ended in time (it is then stopped, and
    ''' so is the xdotool that its retry loop runs).
    ''' </summary>
    Friend Function Finish(ByVal oProcess As System.Diagnostics.Process, ByVal iMilliseconds As Integer) As Integer
        If oProcess.WaitForExit(iMilliseconds) Then Return oProcess.ExitCode
        System.Diagnostics.Process.Start("sh", "-c 'kill -STOP " & oProcess.Id & "; pkill -P " & oProcess.Id & "'").WaitForExit()
        oProcess.Kill()
        Return -1
    End Function

    Friend Function Box(ByVal oForm As QFDataViewer.QFView, ByVal iNumber As Integer) As String
        Return oForm.Controls("TextBox" & iNumber).Text
    End Function

    ''' <summary>
    ''' A field's row as label|value|At|To|Len.
    ''' </summary>
    Friend Function Row(ByVal oForm As QFDataViewer.QFView, ByVal iNumber As Integer) As String
        Return oForm.Controls("Label" & iNumber).Text & "|" & Box(oForm, iNumber).TrimEnd() & "|" & Box(oForm, iNumber + 20) & "|" & Box(oForm, iNumber + 40) & "|" & Box(oForm, iNumber + 60)
    End Function

End Module
