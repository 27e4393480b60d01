''' <summary>
''' Turns the text typed in txt into styled variants: upper case, swapped case, reversed,
''' alternating case, word capitalisation, a per-character colour gradient in HTML and a list of
''' replacement pairs. Each toolbar handler builds its result in the hidden TextBox cod and then
''' calls Shower, which wraps it with the prefix and suffix from My.Settings, previews it in priv
''' and may copy it to the clipboard. Most handlers also write the result back to txt. The gradient
''' and replacement handlers do not, but double-clicking txt loads cod into it. The word-casing
''' handlers depend on the SEP table that Form1_Load fills, and dragging the title label moves the
''' form.
''' </summary>
Public Class Form1

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        On Error GoTo l0
        frmabout.Show(Me)
' Both paths reach this label, whether or not Show raised an error, so the about form is hidden
' and shown again with this form as owner.
l0:
        frmabout.Hide()
        frmabout.Show(Me)
    End Sub
    ''' <summary>
    ''' grabX and grabY hold where the title label was grabbed. dragging stays True until MouseUp.
    ''' </summary>
    Dim grabX, grabY As Single, dragging As Boolean
    Private Sub ToolStripLabel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripLabel1.MouseDown
        dragging = True
        ' e.X and e.Y are relative to the label, so this is the grab offset inside the label, not
        ' a screen position.
        grabX = e.X
        grabY = e.Y
    End Sub

    Private Sub ToolStripLabel1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripLabel1.MouseLeave
        If dragging Then
            ' Uses the screen pointer position, so a move that carries the pointer off the label
            ' still repositions the form.
            Left = MousePosition.X - grabX
            Top = MousePosition.Y - grabY
        End If
    End Sub

    Private Sub ToolStripLabel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripLabel1.MouseMove
        If dragging Then
            ' The label moves with the form, so e.X is measured against the new position on the
            ' next event. For example, a grab at 10 and a move to 15 shift the form 5 pixels
            ' right, which puts the pointer back at 10.
            Left = Left - (grabX - e.X)
            Top = Top - (grabY - e.Y)
        End If

    End Sub

    Private Sub ToolStripLabel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripLabel1.MouseUp
        dragging = False
    End Sub

    Private Sub Form1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets only Top, so the form's bottom edge sits at the bottom of the primary working area
        ' and Left is left as it is.
        Top = Screen.PrimaryScreen.WorkingArea.Height - Me.Height
        Me.TopMost = My.Settings.OnTop
        Me.Opacity = My.Settings.Opacity

        ToolStripLabel1.Width = Me.Width - (48 * 2) + 1
        frmabout.Show(Me)
        frmabout.Close()
        ' IsSep compares single characters from Mid against these entries. Mid past the end of a
        ' string returns "", which matches entries 11 and 12, so the end of the text counts as a
        ' separator.
        SEP(0) = ","
        SEP(1) = "."
        SEP(2) = ":"
        SEP(3) = ";"
        SEP(4) = "?"
        SEP(5) = "!"
        SEP(6) = "@"
        SEP(7) = " "
        SEP(8) = vbCr
        SEP(9) = vbNewLine
        SEP(10) = vbCrLf
        SEP(11) = ""
        SEP(12) = vbNullString
        SEP(13) = vbNullChar
    End Sub
    ''' <summary>
    ''' Holds the last result. It is never added to the form, so it works only as a string buffer
    ''' shared by the handlers, Shower and txt_DoubleClick.
    ''' </summary>
    Dim cod As New TextBox
    Public Sub Shower()
        ' The two spaces are added even when both settings are empty, so LastCode is never empty
        ' when it is passed to Clipboard.SetText.
        LastCode = My.Settings.FirstChars & " " & cod.Text & " " & My.Settings.LastChars
        ' cod can contain HTML, such as the gradient's font tags, and priv renders it rather than
        ' showing it as text.
        priv.DocumentText = "<center>" & LastCode & "</center>"

        If My.Settings.Copy Then
            Clipboard.Clear()
            Clipboard.SetText(LastCode, TextDataFormat.UnicodeText)
        End If
    End Sub

    ''' <summary>
    ''' Fourteen entries, indexes 0 to 13, which IsSep scans in full.
    ''' </summary>
    Dim SEP(13) As String
    Dim LastCode As String
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        cod.Text = txt.Text.ToUpper
        Shower()
        txt.Text = txt.Text.ToUpper
    End Sub

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        cod.Text = ""
        Dim x As Integer
        For x = 1 To txt.Text.Length
            ' A character that equals its own upper form is treated as upper case and lowered.
            ' Digits and punctuation are equal to both forms, so they pass through unchanged, and
            ' "aB1" becomes "Ab1".
            If Mid(txt.Text, x, 1) = Mid(txt.Text, x, 1).ToUpper() Then
                cod.Text = cod.Text + Mid(txt.Text, x, 1).ToLower
            Else
                cod.Text = cod.Text + Mid(txt.Text, x, 1).ToUpper
            End If
        Next

        Shower()
        txt.Text = cod.Text

    End Sub
    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        cod.Text = StrReverse(txt.Text)
        Shower()
        txt.Text = StrReverse(txt.Text)
    End Sub
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click

        Dim lowerText As String = txt.Text.ToLower
        Dim result As String = ""
        cod.Text = ""
        Dim I As Integer
        For I = 1 To Len(lowerText)
            ' True only for odd positions, so "hello" becomes "HeLlO".
            If (I / 2) <> I \ 2 Then
                result = result + UCase(Mid(lowerText, I, 1))
            Else
                result = result + Mid(lowerText, I, 1)
            End If
        Next
        cod.Text = result
        Shower()
        txt.Text = result
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        On Error GoTo l0
        frmstn.Show(Me)
l0:
        frmstn.Hide()
        frmstn.Show(Me)

    End Sub
    ''' <summary>
    ''' Two passes. The first capitalises each character that follows a separator, and the second
    ''' capitalises each character that comes before one or ends the text. For example, "abcd efgh"
    ''' becomes "AbcD EfgH".
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Dim lowerText As String = txt.Text.ToLower
        Dim firstPass As String
        ' Uses txt.Text for the first character. For empty text Mid returns "", so both passes
        ' produce "".
        firstPass = UCase(Mid(txt.Text, 1, 1))
        Dim I As Integer = 2
        While I <= lowerText.Length
            If IsSep(Mid(lowerText, I - 1, 1)) Then
                firstPass = firstPass + UCase(Mid(lowerText, I, 1))
            Else
                firstPass = firstPass + Mid(lowerText, I, 1)
            End If
            I = I + 1
        End While

        Dim secondPass As String = ""
        Dim k As Integer = 1
        While k <= lowerText.Length
            ' Looks ahead one character in lowerText but copies from firstPass, so case set by the
            ' first pass is kept. At k equal to the length, Mid returns "", which IsSep accepts,
            ' so the last character is always capitalised.
            If IsSep(Mid(lowerText, k + 1, 1)) Then
                secondPass = secondPass + UCase(Mid(firstPass, k, 1))
            Else
                secondPass = secondPass + Mid(firstPass, k, 1)
            End If
            k = k + 1
        End While
        cod.Text = secondPass
        Shower()

        txt.Text = secondPass
    End Sub

    Function IsSep(ByVal character As String) As Boolean
        For j As Integer = 0 To UBound(SEP)
            ' Returns True on the first match. VB's = treats vbNullString and "" as equal, so
            ' entries 11 and 12 both match an empty character.
            If character = SEP(j) Then GoTo l
        Next
        Return False
l:
        Return True
    End Function

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Dim result As String
        result = UCase(Mid(txt.Text, 1, 1))
        Dim i As Integer = 2
        While i <= txt.Text.Length
            ' Unlike ToolStripButton8, this checks the original text and lowers every other
            ' character, so "hELLO wORLD" becomes "Hello World".
            If IsSep(Mid(txt.Text, i - 1, 1)) Then
                result = result + UCase(Mid(txt.Text, i, 1))
            Else
                result = result + LCase(Mid(txt.Text, i, 1))
            End If
            i = i + 1
        End While
        cod.Text = result
        Shower()
        txt.Text = result
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Dim FCLR, LCLR As Double
        Try
            ' The round trip through FromWin32 and ToWin32 throws for a value that CInt cannot
            ' hold, which falls back to black and blue. ThisCLR reads the settings itself and does
            ' not use FCLR or LCLR.
            FCLR = ColorTranslator.ToWin32(ColorTranslator.FromWin32(CInt(Val(My.Settings.FirstColor))))
            LCLR = ColorTranslator.ToWin32(ColorTranslator.FromWin32(CInt(Val(My.Settings.LastColor))))

        Catch ex As Exception
            FCLR = ColorTranslator.ToWin32(Color.Black)
            LCLR = ColorTranslator.ToWin32(Color.Blue)
        End Try
        Dim html As String
        html = ""
        For i As Integer = 1 To txt.Text.Length
            ' i runs from 1 to the length, so the last character gets exactly the last colour.
            ' RGBtoHTML returns upper-case hex, which is lowered here. txt itself is not changed.
            html = html & "<font COLOR=""#" & ThisCLR(FCLR, LCLR, txt.Text.Length, i).ToLower & """>" & Mid(txt.Text, i, 1) & "</font>"
        Next
        cod.Text = html
        Shower()
    End Sub

    ''' <summary>
    ''' Win32 colours keep red in the low byte and blue in the third, so 255 gives "255,0,0".
    ''' </summary>
    Public Function Win32toRGB(ByVal win32clr As String) As String
        Dim A As Double, R As Double, G As Double, B As Double
        Dim colorValue As Double
        colorValue = Val(win32clr)
        ' For example, 16711935 gives B = 255, A = 255, G = 0 and R = 255.
        B = Int(colorValue / 65536)
        A = colorValue - B * 65536
        G = Int(A / 256)
        R = ((colorValue - B * 65536) - G * 256)
        Return R.ToString & "," & G.ToString & "," & B.ToString
    End Function
    Public Function RGBtoHTML(ByVal RGBclr As String) As String
        Dim red, green, blue As Integer
        Dim rr, gg, bb As String
        Dim ss() As String
        ss = Split(RGBclr, ",")
        red = Val(ss(0))
        green = Val(ss(1))
        blue = Val(ss(2))
        rr = Hex(red)
        gg = Hex(green)
        bb = Hex(blue)
        ' Hex drops leading zeros, so single digits are padded, and "0,0,64" becomes "000040".
        If Len(rr) = 1 Then rr = "0" & rr
        If Len(gg) = 1 Then gg = "0" & gg
        If Len(bb) = 1 Then bb = "0" & bb
        Return rr & gg & bb
    End Function

    Public Function ThisCLR(ByVal FirstCLR As Double, ByVal LastCLR As Double, ByVal Much As Integer, ByVal Num As Integer) As String
        Dim R1, R2, G1, G2, B1, B2 As Integer
        Dim FR, FG, FB As Single, firstValue As Long
        Dim A1, lastValue As Long
        firstValue = Val(My.Settings.FirstColor)
        lastValue = Val(My.Settings.LastColor)
        'R1
        A1 = (firstValue And 255)
        R1 = A1 And 255
        'G1
        A1 = Int(firstValue / 256)
        G1 = A1 And 255
        'B1
        A1 = Int(firstValue / 65536)
        B1 = A1 And 255

        'R2
        A1 = (lastValue And 255)
        R2 = A1 And 255
        'G2
        A1 = Int(lastValue / 256)
        G2 = A1 And 255
        'B2
        A1 = Int(lastValue / 65536)
        B2 = A1 And 255
        FR = Math.Abs(R1 - R2) / Much
        FG = Math.Abs(G1 - G2) / Much
        FB = Math.Abs(B1 - B2) / Much
        If R2 < R1 Then FR = -FR
        If G2 < G1 Then FG = -FG
        If B2 < B1 Then FB = -FB
        ' Each channel steps from the first colour by Num times its share of the difference. With
        ' black to 16711680, Much = 4 and Num = 1, FB = 63.75 and B2 rounds to 64, giving
        ' "000040". With Num = 4 it gives "0000FF".
        R2 = R1 + (FR * Num)
        G2 = G1 + (FG * Num)
        B2 = B1 + (FB * Num)
        Return RGBtoHTML(R2 & "," & G2 & "," & B2)
    End Function

    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        ' Called before MyAisB is read.
        frmstn.AisBOpen()
        Dim pairs As AisB() = frmstn.MyAisB
        cod.Text = txt.Text
        For I As Integer = 0 To pairs.Length - 1
            ' The pairs are applied in array order, each to the output of the one before, without
            ' regard to case. Pairs ("a","b") then ("b","c") turn "A" into "c".
            cod.Text = Replace(cod.Text, pairs(I).A, pairs(I).B, 1, -1, CompareMethod.Text)
        Next
        Shower()
    End Sub


    Private Sub txt_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt.DoubleClick
        ' Gives the gradient and replacement results, which are not written back to txt, a way
        ' into the input box.
        txt.Text = cod.Text
    End Sub

    Private Sub txt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' Unlike the toolbar button, this call has no error handler around Show.
            frmabout.Show(Me)
        End If
    End Sub

    Private Sub txt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt.TextChanged

    End Sub
End Class
