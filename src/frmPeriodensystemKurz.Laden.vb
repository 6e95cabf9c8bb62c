' Fills the short periodic-table form from a pipe-delimited text file when the form loads. The
' Load handler finds Elemente.csv next to the executable and calls ElementeCsvNeuErstellen if the
' file is absent. It then splits each line into 27 fields and stores them in one row of the
' two-dimensional array arrEl, with file line n going to row n-1. After the whole file has been
' read, rows 1 to 118 are copied onto the numbered buttons and labels: field 1 becomes a button
' caption, field 2 a label caption, and fields 19 and 20 the tooltips. The read has to finish
' before the copying starts, because every control takes its text from arrEl by row number.
Partial Public Class frmPeriodensystemKurz
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once, when the form is loading and before it is first displayed, on the UI thread. The
    ''' file read and all 118 control updates therefore finish before the user sees anything.
    ''' Nothing here catches exceptions. If parsing throws partway through, the handler stops at
    ''' that point, and none of the control assignments below it run.
    ''' </summary>
    Private Sub frmPeriodensystemKurz_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The file is looked up in the folder that holds the application's executable, not in the
        ' current working directory. The path is joined with a backslash, so it is built in
        ' Windows form. Despite the .csv extension, fields are split on the pipe character, not on
        ' commas, so a comma inside a field is ordinary text.
        Dim strFile As String = My.Application.Info.DirectoryPath & "\Elemente.csv"
        Dim text As String
        ' Only the missing-file case does anything. The Then branch is empty, so an existing file
        ' is used exactly as found, whatever it contains.
        If My.Computer.FileSystem.FileExists(strFile) Then
        Else
            ' Called only when the file does not exist. The StreamReader below opens strFile in
            ' either case. If the file still does not exist once this returns, the StreamReader
            ' constructor throws FileNotFoundException and the form loads no element data.
            ElementeCsvNeuErstellen()
        End If
        ' Row counter into arrEl. It starts at 0, so the file's first line fills row 0, the second
        ' line fills row 1, and so on. The display code further down starts at row 1, so row 0 is
        ' filled here but never shown by this method.
        Dim i As Integer = 0
        ' Using disposes the reader even when a malformed line throws in the middle of the loop,
        ' so the file is not left open. A StreamReader built from a path alone detects the
        ' encoding from a byte-order mark and otherwise reads UTF-8. Non-ASCII characters in the
        ' fields therefore come through correctly only if the file is stored that way.
        Using sr As New IO.StreamReader(strFile)
            Do
                text = sr.ReadLine
                ' ReadLine returns Nothing only at end of file. A line break after the last line
                ' does not produce an extra empty line. A blank line anywhere else comes back as
                ' an empty string, does not stop the loop, and is passed to the splitting code
                ' below.
                If text Is Nothing Then Exit Do
                ' InStr is 1-based and returns 0 when no pipe is found. The 26 searches are
                ' chained: each one starts one character after the previous pipe, so pos1 through
                ' pos26 are the positions of the first through 26th pipes, in increasing order,
                ' whenever the line has enough of them.
                Dim pos1 As Integer = InStr(1, text, "|")
                Dim pos2 As Integer = InStr(pos1 + 1, text, "|")
                Dim pos3 As Integer = InStr(pos2 + 1, text, "|")
                Dim pos4 As Integer = InStr(pos3 + 1, text, "|")
                Dim pos5 As Integer = InStr(pos4 + 1, text, "|")
                Dim pos6 As Integer = InStr(pos5 + 1, text, "|")
                Dim pos7 As Integer = InStr(pos6 + 1, text, "|")
                Dim pos8 As Integer = InStr(pos7 + 1, text, "|")
                Dim pos9 As Integer = InStr(pos8 + 1, text, "|")
                Dim pos10 As Integer = InStr(pos9 + 1, text, "|")
                Dim pos11 As Integer = InStr(pos10 + 1, text, "|")
                Dim pos12 As Integer = InStr(pos11 + 1, text, "|")
                Dim pos13 As Integer = InStr(pos12 + 1, text, "|")
                Dim pos14 As Integer = InStr(pos13 + 1, text, "|")
                Dim pos15 As Integer = InStr(pos14 + 1, text, "|")
                Dim pos16 As Integer = InStr(pos15 + 1, text, "|")
                Dim pos17 As Integer = InStr(pos16 + 1, text, "|")
                Dim pos18 As Integer = InStr(pos17 + 1, text, "|")
                Dim pos19 As Integer = InStr(pos18 + 1, text, "|")
                Dim pos20 As Integer = InStr(pos19 + 1, text, "|")
                Dim pos21 As Integer = InStr(pos20 + 1, text, "|")
                Dim pos22 As Integer = InStr(pos21 + 1, text, "|")
                Dim pos23 As Integer = InStr(pos22 + 1, text, "|")
                Dim pos24 As Integer = InStr(pos23 + 1, text, "|")
                Dim pos25 As Integer = InStr(pos24 + 1, text, "|")
                ' Every line needs at least 26 pipes. With fewer, one of these positions is 0, and
                ' the length for the field that should end there goes negative. Mid then raises
                ' ArgumentException, which ends the load. Example: with only 25 pipes, pos26 is 0,
                ' so field 25 gets length 0 - pos25 - 1. An empty line fails sooner, because pos1
                ' is 0 and field 0 asks for length -1.
                Dim pos26 As Integer = InStr(pos25 + 1, text, "|")

                ' Field 0 runs from character 1 up to just before the first pipe. A line that
                ' starts with a pipe therefore stores an empty string here.
                arrEl(i, 0) = Mid(text, 1, pos1 - 1)
                ' Each middle field k takes the characters strictly between pipe k and pipe k+1:
                ' it starts at pos(k)+1 and has length pos(k+1)-pos(k)-1. Example: in the line
                ' "ab|cde|f…", pos1 is 3 and pos2 is 7, so field 1 is Mid(text, 4, 3), which is
                ' "cde". Two adjacent pipes give length 0 and store an empty string rather than
                ' failing. No spaces are trimmed, so any padding around a pipe stays in the field.
                arrEl(i, 1) = Mid(text, pos1 + 1, pos2 - pos1 - 1)
                arrEl(i, 2) = Mid(text, pos2 + 1, pos3 - pos2 - 1)
                arrEl(i, 3) = Mid(text, pos3 + 1, pos4 - pos3 - 1)
                arrEl(i, 4) = Mid(text, pos4 + 1, pos5 - pos4 - 1)
                arrEl(i, 5) = Mid(text, pos5 + 1, pos6 - pos5 - 1)
                arrEl(i, 6) = Mid(text, pos6 + 1, pos7 - pos6 - 1)
                arrEl(i, 7) = Mid(text, pos7 + 1, pos8 - pos7 - 1)
                arrEl(i, 8) = Mid(text, pos8 + 1, pos9 - pos8 - 1)
                arrEl(i, 9) = Mid(text, pos9 + 1, pos10 - pos9 - 1)
                arrEl(i, 10) = Mid(text, pos10 + 1, pos11 - pos10 - 1)
                arrEl(i, 11) = Mid(text, pos11 + 1, pos12 - pos11 - 1)
                arrEl(i, 12) = Mid(text, pos12 + 1, pos13 - pos12 - 1)
                arrEl(i, 13) = Mid(text, pos13 + 1, pos14 - pos13 - 1)
                arrEl(i, 14) = Mid(text, pos14 + 1, pos15 - pos14 - 1)
                arrEl(i, 15) = Mid(text, pos15 + 1, pos16 - pos15 - 1)
                arrEl(i, 16) = Mid(text, pos16 + 1, pos17 - pos16 - 1)
                arrEl(i, 17) = Mid(text, pos17 + 1, pos18 - pos17 - 1)
                arrEl(i, 18) = Mid(text, pos18 + 1, pos19 - pos18 - 1)
                arrEl(i, 19) = Mid(text, pos19 + 1, pos20 - pos19 - 1)
                arrEl(i, 20) = Mid(text, pos20 + 1, pos21 - pos20 - 1)
                arrEl(i, 21) = Mid(text, pos21 + 1, pos22 - pos21 - 1)
                arrEl(i, 22) = Mid(text, pos22 + 1, pos23 - pos22 - 1)
                arrEl(i, 23) = Mid(text, pos23 + 1, pos24 - pos23 - 1)
                arrEl(i, 24) = Mid(text, pos24 + 1, pos25 - pos24 - 1)
                arrEl(i, 25) = Mid(text, pos25 + 1, pos26 - pos25 - 1)
                ' The last field, index 26, takes everything after the 26th pipe to the end of the
                ' line, with length Len(text) - pos26. Any further pipes stay inside this field
                ' instead of starting new ones. A line that ends in its 26th pipe stores an empty
                ' string. Example: a 40-character line with pos26 = 37 gives Mid(text, 38, 3),
                ' which is the last three characters.
                arrEl(i, 26) = Mid(text, pos26 + 1, Len(text) - pos26)
                ' Rows are written in file order, and nothing checks the count against arrEl's
                ' upper bound. A file with more lines than arrEl has rows raises
                ' IndexOutOfRangeException on the first assignment past the bound, and the
                ' controls below are then never filled.
                i = i + 1
            Loop
            ' End Using still disposes the reader after this explicit Close. The reader must not
            ' be used again after this line.
            sr.Close()
        End Using

        ' From here on, each element k from 1 to 118 is shown by the same four statements on
        ' button btk and label lblkb, using row k of arrEl. Column 1 is the button caption and
        ' column 2 the label caption. Row k is simply line k+1 of the file, so the order of lines
        ' in the file, not any value inside them, decides which control shows which entry.
        bt1.Text = arrEl(1, 1)
        lbl1b.Text = arrEl(1, 2)
        ' The button tooltip is column 19 followed by a fixed German hint saying that a
        ' right-click shows the element's properties. This method only sets that text and wires up
        ' no mouse handling itself. SetToolTip replaces any earlier tooltip for the control, so
        ' running this code again overwrites the text instead of adding to it.
        ToolTip.SetToolTip(bt1, arrEl(1, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ' The label's tooltip is column 20 exactly as stored, with no hint appended. Row 1 thus
        ' reads four of its 27 columns here; the other columns stay in arrEl for whatever else
        ' reads the array.
        ToolTip.SetToolTip(lbl1b, arrEl(1, 20))

        ' Row 2 follows the same pattern. Each block touches only its own button and label, so no
        ' block depends on another having run, and one block can be edited without affecting the
        ' rest.
        bt2.Text = arrEl(2, 1)
        lbl2b.Text = arrEl(2, 2)
        ToolTip.SetToolTip(bt2, arrEl(2, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl2b, arrEl(2, 20))

        ' Buttons and labels treat an ampersand in their Text as a mnemonic marker by default. An
        ' "&" in column 1 or 2 is therefore not displayed as typed; it underlines the next
        ' character instead.
        bt3.Text = arrEl(3, 1)
        lbl3b.Text = arrEl(3, 2)
        ToolTip.SetToolTip(bt3, arrEl(3, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl3b, arrEl(3, 20))

        bt4.Text = arrEl(4, 1)
        lbl4b.Text = arrEl(4, 2)
        ToolTip.SetToolTip(bt4, arrEl(4, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl4b, arrEl(4, 20))

        bt5.Text = arrEl(5, 1)
        lbl5b.Text = arrEl(5, 2)
        ToolTip.SetToolTip(bt5, arrEl(5, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl5b, arrEl(5, 20))

        bt6.Text = arrEl(6, 1)
        lbl6b.Text = arrEl(6, 2)
        ToolTip.SetToolTip(bt6, arrEl(6, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl6b, arrEl(6, 20))

        bt7.Text = arrEl(7, 1)
        lbl7b.Text = arrEl(7, 2)
        ToolTip.SetToolTip(bt7, arrEl(7, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl7b, arrEl(7, 20))

        bt8.Text = arrEl(8, 1)
        lbl8b.Text = arrEl(8, 2)
        ToolTip.SetToolTip(bt8, arrEl(8, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl8b, arrEl(8, 20))

        bt9.Text = arrEl(9, 1)
        lbl9b.Text = arrEl(9, 2)
        ToolTip.SetToolTip(bt9, arrEl(9, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl9b, arrEl(9, 20))

        bt10.Text = arrEl(10, 1)
        lbl10b.Text = arrEl(10, 2)
        ToolTip.SetToolTip(bt10, arrEl(10, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl10b, arrEl(10, 20))

        bt11.Text = arrEl(11, 1)
        lbl11b.Text = arrEl(11, 2)
        ToolTip.SetToolTip(bt11, arrEl(11, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl11b, arrEl(11, 20))

        bt12.Text = arrEl(12, 1)
        lbl12b.Text = arrEl(12, 2)
        ToolTip.SetToolTip(bt12, arrEl(12, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl12b, arrEl(12, 20))

        bt13.Text = arrEl(13, 1)
        lbl13b.Text = arrEl(13, 2)
        ToolTip.SetToolTip(bt13, arrEl(13, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl13b, arrEl(13, 20))

        bt14.Text = arrEl(14, 1)
        lbl14b.Text = arrEl(14, 2)
        ToolTip.SetToolTip(bt14, arrEl(14, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl14b, arrEl(14, 20))

        bt15.Text = arrEl(15, 1)
        lbl15b.Text = arrEl(15, 2)
        ToolTip.SetToolTip(bt15, arrEl(15, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl15b, arrEl(15, 20))

        bt16.Text = arrEl(16, 1)
        lbl16b.Text = arrEl(16, 2)
        ToolTip.SetToolTip(bt16, arrEl(16, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl16b, arrEl(16, 20))

        bt17.Text = arrEl(17, 1)
        lbl17b.Text = arrEl(17, 2)
        ToolTip.SetToolTip(bt17, arrEl(17, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl17b, arrEl(17, 20))

        bt18.Text = arrEl(18, 1)
        lbl18b.Text = arrEl(18, 2)
        ToolTip.SetToolTip(bt18, arrEl(18, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl18b, arrEl(18, 20))

        bt19.Text = arrEl(19, 1)
        lbl19b.Text = arrEl(19, 2)
        ToolTip.SetToolTip(bt19, arrEl(19, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl19b, arrEl(19, 20))

        bt20.Text = arrEl(20, 1)
        lbl20b.Text = arrEl(20, 2)
        ToolTip.SetToolTip(bt20, arrEl(20, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl20b, arrEl(20, 20))

        bt21.Text = arrEl(21, 1)
        lbl21b.Text = arrEl(21, 2)
        ToolTip.SetToolTip(bt21, arrEl(21, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl21b, arrEl(21, 20))

        bt22.Text = arrEl(22, 1)
        lbl22b.Text = arrEl(22, 2)
        ToolTip.SetToolTip(bt22, arrEl(22, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl22b, arrEl(22, 20))

        bt23.Text = arrEl(23, 1)
        lbl23b.Text = arrEl(23, 2)
        ToolTip.SetToolTip(bt23, arrEl(23, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl23b, arrEl(23, 20))

        bt24.Text = arrEl(24, 1)
        lbl24b.Text = arrEl(24, 2)
        ToolTip.SetToolTip(bt24, arrEl(24, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl24b, arrEl(24, 20))

        bt25.Text = arrEl(25, 1)
        lbl25b.Text = arrEl(25, 2)
        ToolTip.SetToolTip(bt25, arrEl(25, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl25b, arrEl(25, 20))

        ' Control number and row index are kept equal in every block, here 26 and 26. Editing one
        ' side without the other would make a control show another line's data with no error. That
        ' happens silently as long as the other row also exists.
        bt26.Text = arrEl(26, 1)
        lbl26b.Text = arrEl(26, 2)
        ToolTip.SetToolTip(bt26, arrEl(26, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl26b, arrEl(26, 20))

        bt27.Text = arrEl(27, 1)
        lbl27b.Text = arrEl(27, 2)
        ToolTip.SetToolTip(bt27, arrEl(27, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl27b, arrEl(27, 20))

        bt28.Text = arrEl(28, 1)
        lbl28b.Text = arrEl(28, 2)
        ToolTip.SetToolTip(bt28, arrEl(28, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl28b, arrEl(28, 20))

        bt29.Text = arrEl(29, 1)
        lbl29b.Text = arrEl(29, 2)
        ToolTip.SetToolTip(bt29, arrEl(29, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl29b, arrEl(29, 20))

        bt30.Text = arrEl(30, 1)
        lbl30b.Text = arrEl(30, 2)
        ToolTip.SetToolTip(bt30, arrEl(30, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl30b, arrEl(30, 20))

        bt31.Text = arrEl(31, 1)
        lbl31b.Text = arrEl(31, 2)
        ToolTip.SetToolTip(bt31, arrEl(31, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl31b, arrEl(31, 20))

        bt32.Text = arrEl(32, 1)
        lbl32b.Text = arrEl(32, 2)
        ToolTip.SetToolTip(bt32, arrEl(32, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl32b, arrEl(32, 20))

        bt33.Text = arrEl(33, 1)
        lbl33b.Text = arrEl(33, 2)
        ToolTip.SetToolTip(bt33, arrEl(33, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl33b, arrEl(33, 20))

        bt34.Text = arrEl(34, 1)
        lbl34b.Text = arrEl(34, 2)
        ToolTip.SetToolTip(bt34, arrEl(34, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl34b, arrEl(34, 20))

        bt35.Text = arrEl(35, 1)
        lbl35b.Text = arrEl(35, 2)
        ToolTip.SetToolTip(bt35, arrEl(35, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl35b, arrEl(35, 20))

        bt36.Text = arrEl(36, 1)
        lbl36b.Text = arrEl(36, 2)
        ToolTip.SetToolTip(bt36, arrEl(36, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl36b, arrEl(36, 20))

        bt37.Text = arrEl(37, 1)
        lbl37b.Text = arrEl(37, 2)
        ToolTip.SetToolTip(bt37, arrEl(37, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl37b, arrEl(37, 20))

        bt38.Text = arrEl(38, 1)
        lbl38b.Text = arrEl(38, 2)
        ToolTip.SetToolTip(bt38, arrEl(38, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl38b, arrEl(38, 20))

        bt39.Text = arrEl(39, 1)
        lbl39b.Text = arrEl(39, 2)
        ToolTip.SetToolTip(bt39, arrEl(39, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl39b, arrEl(39, 20))

        bt40.Text = arrEl(40, 1)
        lbl40b.Text = arrEl(40, 2)
        ToolTip.SetToolTip(bt40, arrEl(40, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl40b, arrEl(40, 20))

        bt41.Text = arrEl(41, 1)
        lbl41b.Text = arrEl(41, 2)
        ToolTip.SetToolTip(bt41, arrEl(41, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl41b, arrEl(41, 20))

        bt42.Text = arrEl(42, 1)
        lbl42b.Text = arrEl(42, 2)
        ToolTip.SetToolTip(bt42, arrEl(42, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl42b, arrEl(42, 20))

        bt43.Text = arrEl(43, 1)
        lbl43b.Text = arrEl(43, 2)
        ToolTip.SetToolTip(bt43, arrEl(43, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl43b, arrEl(43, 20))

        bt44.Text = arrEl(44, 1)
        lbl44b.Text = arrEl(44, 2)
        ToolTip.SetToolTip(bt44, arrEl(44, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl44b, arrEl(44, 20))

        bt45.Text = arrEl(45, 1)
        lbl45b.Text = arrEl(45, 2)
        ToolTip.SetToolTip(bt45, arrEl(45, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl45b, arrEl(45, 20))

        bt46.Text = arrEl(46, 1)
        lbl46b.Text = arrEl(46, 2)
        ToolTip.SetToolTip(bt46, arrEl(46, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl46b, arrEl(46, 20))

        bt47.Text = arrEl(47, 1)
        lbl47b.Text = arrEl(47, 2)
        ToolTip.SetToolTip(bt47, arrEl(47, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl47b, arrEl(47, 20))

        bt48.Text = arrEl(48, 1)
        lbl48b.Text = arrEl(48, 2)
        ToolTip.SetToolTip(bt48, arrEl(48, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl48b, arrEl(48, 20))

        bt49.Text = arrEl(49, 1)
        lbl49b.Text = arrEl(49, 2)
        ToolTip.SetToolTip(bt49, arrEl(49, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl49b, arrEl(49, 20))

        bt50.Text = arrEl(50, 1)
        lbl50b.Text = arrEl(50, 2)
        ToolTip.SetToolTip(bt50, arrEl(50, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl50b, arrEl(50, 20))

        bt51.Text = arrEl(51, 1)
        lbl51b.Text = arrEl(51, 2)
        ToolTip.SetToolTip(bt51, arrEl(51, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl51b, arrEl(51, 20))

        bt52.Text = arrEl(52, 1)
        lbl52b.Text = arrEl(52, 2)
        ToolTip.SetToolTip(bt52, arrEl(52, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl52b, arrEl(52, 20))

        bt53.Text = arrEl(53, 1)
        lbl53b.Text = arrEl(53, 2)
        ToolTip.SetToolTip(bt53, arrEl(53, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl53b, arrEl(53, 20))

        bt54.Text = arrEl(54, 1)
        lbl54b.Text = arrEl(54, 2)
        ToolTip.SetToolTip(bt54, arrEl(54, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl54b, arrEl(54, 20))

        bt55.Text = arrEl(55, 1)
        lbl55b.Text = arrEl(55, 2)
        ToolTip.SetToolTip(bt55, arrEl(55, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl55b, arrEl(55, 20))

        bt56.Text = arrEl(56, 1)
        lbl56b.Text = arrEl(56, 2)
        ToolTip.SetToolTip(bt56, arrEl(56, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl56b, arrEl(56, 20))

        bt57.Text = arrEl(57, 1)
        lbl57b.Text = arrEl(57, 2)
        ToolTip.SetToolTip(bt57, arrEl(57, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl57b, arrEl(57, 20))

        bt58.Text = arrEl(58, 1)
        lbl58b.Text = arrEl(58, 2)
        ToolTip.SetToolTip(bt58, arrEl(58, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl58b, arrEl(58, 20))

        ' Tooltip text is passed exactly as parsed. A value containing a line feed therefore
        ' splits the tooltip over several lines. A line ending in a carriage return never reaches
        ' here, because ReadLine strips CR and LF before splitting.
        bt59.Text = arrEl(59, 1)
        lbl59b.Text = arrEl(59, 2)
        ToolTip.SetToolTip(bt59, arrEl(59, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl59b, arrEl(59, 20))

        bt60.Text = arrEl(60, 1)
        lbl60b.Text = arrEl(60, 2)
        ToolTip.SetToolTip(bt60, arrEl(60, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl60b, arrEl(60, 20))

        bt61.Text = arrEl(61, 1)
        lbl61b.Text = arrEl(61, 2)
        ToolTip.SetToolTip(bt61, arrEl(61, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl61b, arrEl(61, 20))

        bt62.Text = arrEl(62, 1)
        lbl62b.Text = arrEl(62, 2)
        ToolTip.SetToolTip(bt62, arrEl(62, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl62b, arrEl(62, 20))

        bt63.Text = arrEl(63, 1)
        lbl63b.Text = arrEl(63, 2)
        ToolTip.SetToolTip(bt63, arrEl(63, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl63b, arrEl(63, 20))

        bt64.Text = arrEl(64, 1)
        lbl64b.Text = arrEl(64, 2)
        ToolTip.SetToolTip(bt64, arrEl(64, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl64b, arrEl(64, 20))

        bt65.Text = arrEl(65, 1)
        lbl65b.Text = arrEl(65, 2)
        ToolTip.SetToolTip(bt65, arrEl(65, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl65b, arrEl(65, 20))

        bt66.Text = arrEl(66, 1)
        lbl66b.Text = arrEl(66, 2)
        ToolTip.SetToolTip(bt66, arrEl(66, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl66b, arrEl(66, 20))

        bt67.Text = arrEl(67, 1)
        lbl67b.Text = arrEl(67, 2)
        ToolTip.SetToolTip(bt67, arrEl(67, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl67b, arrEl(67, 20))

        bt68.Text = arrEl(68, 1)
        lbl68b.Text = arrEl(68, 2)
        ToolTip.SetToolTip(bt68, arrEl(68, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl68b, arrEl(68, 20))

        bt69.Text = arrEl(69, 1)
        lbl69b.Text = arrEl(69, 2)
        ToolTip.SetToolTip(bt69, arrEl(69, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl69b, arrEl(69, 20))

        bt70.Text = arrEl(70, 1)
        lbl70b.Text = arrEl(70, 2)
        ToolTip.SetToolTip(bt70, arrEl(70, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl70b, arrEl(70, 20))

        bt71.Text = arrEl(71, 1)
        lbl71b.Text = arrEl(71, 2)
        ToolTip.SetToolTip(bt71, arrEl(71, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl71b, arrEl(71, 20))

        bt72.Text = arrEl(72, 1)
        lbl72b.Text = arrEl(72, 2)
        ToolTip.SetToolTip(bt72, arrEl(72, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl72b, arrEl(72, 20))

        bt73.Text = arrEl(73, 1)
        lbl73b.Text = arrEl(73, 2)
        ToolTip.SetToolTip(bt73, arrEl(73, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl73b, arrEl(73, 20))

        bt74.Text = arrEl(74, 1)
        lbl74b.Text = arrEl(74, 2)
        ToolTip.SetToolTip(bt74, arrEl(74, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl74b, arrEl(74, 20))

        bt75.Text = arrEl(75, 1)
        lbl75b.Text = arrEl(75, 2)
        ToolTip.SetToolTip(bt75, arrEl(75, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl75b, arrEl(75, 20))

        bt76.Text = arrEl(76, 1)
        lbl76b.Text = arrEl(76, 2)
        ToolTip.SetToolTip(bt76, arrEl(76, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl76b, arrEl(76, 20))

        bt77.Text = arrEl(77, 1)
        lbl77b.Text = arrEl(77, 2)
        ToolTip.SetToolTip(bt77, arrEl(77, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl77b, arrEl(77, 20))

        bt78.Text = arrEl(78, 1)
        lbl78b.Text = arrEl(78, 2)
        ToolTip.SetToolTip(bt78, arrEl(78, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl78b, arrEl(78, 20))

        bt79.Text = arrEl(79, 1)
        lbl79b.Text = arrEl(79, 2)
        ToolTip.SetToolTip(bt79, arrEl(79, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl79b, arrEl(79, 20))

        bt80.Text = arrEl(80, 1)
        lbl80b.Text = arrEl(80, 2)
        ToolTip.SetToolTip(bt80, arrEl(80, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl80b, arrEl(80, 20))

        bt81.Text = arrEl(81, 1)
        lbl81b.Text = arrEl(81, 2)
        ToolTip.SetToolTip(bt81, arrEl(81, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl81b, arrEl(81, 20))

        bt82.Text = arrEl(82, 1)
        lbl82b.Text = arrEl(82, 2)
        ToolTip.SetToolTip(bt82, arrEl(82, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl82b, arrEl(82, 20))

        bt83.Text = arrEl(83, 1)
        lbl83b.Text = arrEl(83, 2)
        ToolTip.SetToolTip(bt83, arrEl(83, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl83b, arrEl(83, 20))

        bt84.Text = arrEl(84, 1)
        lbl84b.Text = arrEl(84, 2)
        ToolTip.SetToolTip(bt84, arrEl(84, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl84b, arrEl(84, 20))

        bt85.Text = arrEl(85, 1)
        lbl85b.Text = arrEl(85, 2)
        ToolTip.SetToolTip(bt85, arrEl(85, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl85b, arrEl(85, 20))

        bt86.Text = arrEl(86, 1)
        lbl86b.Text = arrEl(86, 2)
        ToolTip.SetToolTip(bt86, arrEl(86, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl86b, arrEl(86, 20))

        bt87.Text = arrEl(87, 1)
        lbl87b.Text = arrEl(87, 2)
        ToolTip.SetToolTip(bt87, arrEl(87, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl87b, arrEl(87, 20))

        bt88.Text = arrEl(88, 1)
        lbl88b.Text = arrEl(88, 2)
        ToolTip.SetToolTip(bt88, arrEl(88, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl88b, arrEl(88, 20))

        bt89.Text = arrEl(89, 1)
        lbl89b.Text = arrEl(89, 2)
        ToolTip.SetToolTip(bt89, arrEl(89, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl89b, arrEl(89, 20))

        bt90.Text = arrEl(90, 1)
        lbl90b.Text = arrEl(90, 2)
        ToolTip.SetToolTip(bt90, arrEl(90, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl90b, arrEl(90, 20))

        bt91.Text = arrEl(91, 1)
        lbl91b.Text = arrEl(91, 2)
        ToolTip.SetToolTip(bt91, arrEl(91, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl91b, arrEl(91, 20))

        bt92.Text = arrEl(92, 1)
        lbl92b.Text = arrEl(92, 2)
        ToolTip.SetToolTip(bt92, arrEl(92, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl92b, arrEl(92, 20))

        bt93.Text = arrEl(93, 1)
        lbl93b.Text = arrEl(93, 2)
        ToolTip.SetToolTip(bt93, arrEl(93, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl93b, arrEl(93, 20))

        bt94.Text = arrEl(94, 1)
        lbl94b.Text = arrEl(94, 2)
        ToolTip.SetToolTip(bt94, arrEl(94, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl94b, arrEl(94, 20))

        bt95.Text = arrEl(95, 1)
        lbl95b.Text = arrEl(95, 2)
        ToolTip.SetToolTip(bt95, arrEl(95, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl95b, arrEl(95, 20))

        bt96.Text = arrEl(96, 1)
        lbl96b.Text = arrEl(96, 2)
        ToolTip.SetToolTip(bt96, arrEl(96, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl96b, arrEl(96, 20))

        bt97.Text = arrEl(97, 1)
        lbl97b.Text = arrEl(97, 2)
        ToolTip.SetToolTip(bt97, arrEl(97, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl97b, arrEl(97, 20))

        bt98.Text = arrEl(98, 1)
        lbl98b.Text = arrEl(98, 2)
        ToolTip.SetToolTip(bt98, arrEl(98, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl98b, arrEl(98, 20))

        bt99.Text = arrEl(99, 1)
        lbl99b.Text = arrEl(99, 2)
        ToolTip.SetToolTip(bt99, arrEl(99, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl99b, arrEl(99, 20))

        ' Rows from 100 upward are read exactly like the lower ones. The three-digit suffix makes
        ' no difference, because the row number is a literal in each statement, not a value
        ' computed from the control name.
        bt100.Text = arrEl(100, 1)
        lbl100b.Text = arrEl(100, 2)
        ToolTip.SetToolTip(bt100, arrEl(100, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl100b, arrEl(100, 20))

        bt101.Text = arrEl(101, 1)
        lbl101b.Text = arrEl(101, 2)
        ToolTip.SetToolTip(bt101, arrEl(101, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl101b, arrEl(101, 20))

        bt102.Text = arrEl(102, 1)
        lbl102b.Text = arrEl(102, 2)
        ToolTip.SetToolTip(bt102, arrEl(102, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl102b, arrEl(102, 20))

        bt103.Text = arrEl(103, 1)
        lbl103b.Text = arrEl(103, 2)
        ToolTip.SetToolTip(bt103, arrEl(103, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl103b, arrEl(103, 20))

        bt104.Text = arrEl(104, 1)
        lbl104b.Text = arrEl(104, 2)
        ToolTip.SetToolTip(bt104, arrEl(104, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl104b, arrEl(104, 20))

        bt105.Text = arrEl(105, 1)
        lbl105b.Text = arrEl(105, 2)
        ToolTip.SetToolTip(bt105, arrEl(105, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl105b, arrEl(105, 20))

        bt106.Text = arrEl(106, 1)
        lbl106b.Text = arrEl(106, 2)
        ToolTip.SetToolTip(bt106, arrEl(106, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl106b, arrEl(106, 20))

        bt107.Text = arrEl(107, 1)
        lbl107b.Text = arrEl(107, 2)
        ToolTip.SetToolTip(bt107, arrEl(107, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl107b, arrEl(107, 20))

        bt108.Text = arrEl(108, 1)
        lbl108b.Text = arrEl(108, 2)
        ToolTip.SetToolTip(bt108, arrEl(108, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl108b, arrEl(108, 20))

        bt109.Text = arrEl(109, 1)
        lbl109b.Text = arrEl(109, 2)
        ToolTip.SetToolTip(bt109, arrEl(109, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl109b, arrEl(109, 20))

        bt110.Text = arrEl(110, 1)
        lbl110b.Text = arrEl(110, 2)
        ToolTip.SetToolTip(bt110, arrEl(110, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl110b, arrEl(110, 20))

        bt111.Text = arrEl(111, 1)
        lbl111b.Text = arrEl(111, 2)
        ToolTip.SetToolTip(bt111, arrEl(111, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl111b, arrEl(111, 20))

        bt112.Text = arrEl(112, 1)
        lbl112b.Text = arrEl(112, 2)
        ToolTip.SetToolTip(bt112, arrEl(112, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl112b, arrEl(112, 20))

        bt113.Text = arrEl(113, 1)
        lbl113b.Text = arrEl(113, 2)
        ToolTip.SetToolTip(bt113, arrEl(113, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl113b, arrEl(113, 20))

        bt114.Text = arrEl(114, 1)
        lbl114b.Text = arrEl(114, 2)
        ToolTip.SetToolTip(bt114, arrEl(114, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl114b, arrEl(114, 20))

        bt115.Text = arrEl(115, 1)
        lbl115b.Text = arrEl(115, 2)
        ToolTip.SetToolTip(bt115, arrEl(115, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl115b, arrEl(115, 20))

        bt116.Text = arrEl(116, 1)
        lbl116b.Text = arrEl(116, 2)
        ToolTip.SetToolTip(bt116, arrEl(116, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl116b, arrEl(116, 20))

        bt117.Text = arrEl(117, 1)
        lbl117b.Text = arrEl(117, 2)
        ToolTip.SetToolTip(bt117, arrEl(117, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl117b, arrEl(117, 20))

        ' Last block, for row 118. In total, 118 button and label pairs are filled from rows 1 to
        ' 118, so the file needs at least 119 lines, counting row 0, for every pair to get text
        ' from this read. Lines after the 119th are still parsed into arrEl but are not displayed
        ' by this method.
        bt118.Text = arrEl(118, 1)
        lbl118b.Text = arrEl(118, 2)
        ToolTip.SetToolTip(bt118, arrEl(118, 19) & " - Rechtsklick zeigt Eigenschaften des Elements an.")
        ToolTip.SetToolTip(lbl118b, arrEl(118, 20))

    End Sub

End Class
