' Declares the controls and per-instance state of the QFView Windows Forms window: a data set and
' binding source, a rich text box, many numbered text boxes and labels, buttons, radio buttons, a
' group box, and plain fields. Every control field is declared WithEvents, so other parts of the
' class can attach handlers with Handles clauses, and assigning a new object to such a field moves
' those handlers to it. The private fields at the end carry state between handlers. None is
' initialized here, so each holds its type's default until other code assigns it.
Partial Class QFView
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is also applied to these non-visual components, so handlers for DataSet1 and
    ''' BindingSource1 events can be wired the same way as for controls.
    ''' </summary>
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents cmdBrowse As System.Windows.Forms.Button
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' VB identifiers are case-insensitive, so Textbox11 and TextBox11 name this same field.
    ''' </summary>
    Friend WithEvents Textbox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents tbLineSelected As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents tbFileName As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These four radio buttons share no state in the declarations, so which one is selected has to
    ''' be read from each control's Checked property.
    ''' </summary>
    Friend WithEvents rbOther As System.Windows.Forms.RadioButton
    Friend WithEvents rbCSV As System.Windows.Forms.RadioButton
    Friend WithEvents rbMMREF As System.Windows.Forms.RadioButton
    Friend WithEvents rbICE As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Private Const is fixed at compile time and substituted where it is used, so changing it
    ''' requires a rebuild.
    ''' </summary>
    Private Const MAX_TEXT_SIZE As Integer = 500000
    ''' <summary>
    ''' String fields start as Nothing rather than empty text. VB's = comparison treats Nothing and
    ''' empty text as equal, but calling a method on Nothing throws.
    ''' </summary>
    Private thisFileType As String
    ''' <summary>
    ''' Integer holds values up to 2,147,483,647, and assigning a larger Long value raises an
    ''' OverflowException.
    ''' </summary>
    Private thisFileSize As Integer
    Private thisLineNumber As Integer
    Private thisLineStartsAt As Integer
    ''' <summary>
    ''' Short holds only -32,768 to 32,767, so assigning a line length of 40,000 from an Integer
    ''' raises an OverflowException unless integer overflow checks are turned off.
    ''' </summary>
    Private thisLineLength As Short
    Private RTBLineText As String
    Private priorRecType As String
    ''' <summary>
    ''' A Boolean field starts as False, so code testing switchSet sees False until some handler
    ''' sets it.
    ''' </summary>
    Private switchSet As Boolean
    Private buttonName As String
    ''' <summary>
    ''' Integer fields such as fldLen and thisLineNumber start at 0 until assigned.
    ''' </summary>
    Private fldLen As Integer
End Class
