''' <summary>
''' Edits the program's settings and its list of A = B text pairs. Load copies each setting into its
''' control and fills the grid through AisBOpen. Save writes the controls back to My.Settings,
''' rewrites the pairs file from the grid, then closes the window. Colours are kept as Win32 colour
''' numbers in string settings, and opacity as a decimal string.
''' </summary>
Public Class frmstn
    ''' <summary>
    ''' The A = B pairs that AisBOpen last read, in the order of the file.
    ''' </summary>
    Public MyAisB() As AisB
    ''' <summary>
    ''' Plain text in the user's application data folder: one pair a line, a tab between A and B.
    ''' </summary>
    Dim AisBFile As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "ChatSpeed2", "AisB.txt")

    Public Sub AisBOpen()
        Dim pairs As New List(Of AisB)
        If IO.File.Exists(AisBFile) Then
            For Each line As String In IO.File.ReadAllLines(AisBFile)
                ' The limit of 2 keeps any later tabs inside B; each line needs at least one tab
                ' for parts(1) to exist.
                Dim parts() As String = Split(line, vbTab, 2)
                Dim pair As AisB
                pair.A = parts(0)
                pair.B = parts(1)
                pairs.Add(pair)
            Next
        End If
        ' Assigned even when the file is missing, so MyAisB is then an empty array, not Nothing.
        MyAisB = pairs.ToArray
    End Sub

    Private Sub frmstn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chkOnTop.Checked = My.Settings.OnTop
        chkCopy.Checked = My.Settings.Copy
        numOpacity.Value = CDec(My.Settings.Opacity)
        txtFirst.Text = My.Settings.FirstChars
        txtLast.Text = My.Settings.LastChars
        ' Val gives 0 for text that is not a number, which is black; 255 gives red, since a Win32
        ' colour keeps red in its low byte.
        btnFirstColor.BackColor = ColorTranslator.FromWin32(CInt(Val(My.Settings.FirstColor)))
        btnLastColor.BackColor = ColorTranslator.FromWin32(CInt(Val(My.Settings.LastColor)))
        AisBOpen()
        For Each pair As AisB In MyAisB
            grd.Rows.Add(pair.A, pair.B)
        Next
    End Sub

    Private Sub btnColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirstColor.Click, btnLastColor.Click
        ColorDialog1.Color = sender.BackColor
        If ColorDialog1.ShowDialog(Me) = DialogResult.OK Then sender.BackColor = ColorDialog1.Color
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        My.Settings.OnTop = chkOnTop.Checked
        My.Settings.Copy = chkCopy.Checked
        My.Settings.Opacity = numOpacity.Value.ToString
        My.Settings.FirstChars = txtFirst.Text
        My.Settings.LastChars = txtLast.Text
        My.Settings.FirstColor = ColorTranslator.ToWin32(btnFirstColor.BackColor).ToString
        My.Settings.LastColor = ColorTranslator.ToWin32(btnLastColor.BackColor).ToString
        My.Settings.Save()

        Dim lines As New List(Of String)
        For Each row As DataGridViewRow In grd.Rows
            ' The grid's blank entry row is skipped, and an empty cell joins as an empty string.
            If Not row.IsNewRow Then lines.Add(row.Cells(0).Value & vbTab & row.Cells(1).Value)
        Next
        ' The ChatSpeed2 folder may not exist yet, and WriteAllLines does not create it.
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(AisBFile))
        IO.File.WriteAllLines(AisBFile, lines)
        Me.Close()
    End Sub
End Class
