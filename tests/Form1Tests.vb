Imports System.Drawing
Imports System.Windows.Forms
Imports App = ChatSpeed2.My
Imports Xunit

''' <summary>
''' Each test starts Form1 as the program does (Show runs Form1_Load), types into txt and clicks
''' the toolbar buttons. The settings and the pairs file go to a folder of the test run's own.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The same folder is reused by every run, so the shared constructor clears what an earlier run
    ''' left there.
    ''' </summary>
    Shared ReadOnly home As String = IO.Path.Combine(IO.Path.GetTempPath(), "ChatSpeed2.Tests")

    Shared Sub New()
        ' These run before the first Form1 or settings access. On Unix, ApplicationData maps to
        ' XDG_CONFIG_HOME, so the pairs file lands under home/config/ChatSpeed2.
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", IO.Path.Combine(home, "config"))
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", IO.Path.Combine(home, "data"))
        If IO.Directory.Exists(home) Then IO.Directory.Delete(home, True)
        IO.Directory.CreateDirectory(home)
    End Sub

    ReadOnly f As New Form1
    ''' <summary>
    ''' Field initializers run before the constructor body, and xUnit builds a new instance for each
    ''' test. Every test therefore gets its own Form1 and a snapshot of the in-memory settings taken
    ''' before it changes any of them.
    ''' </summary>
    ReadOnly settings As Dictionary(Of String, Object) = App.Settings.PropertyValues.Cast(Of System.Configuration.SettingsPropertyValue).ToDictionary(Function(v) v.Name, Function(v) v.PropertyValue)

    Public Sub New()
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToArray copies the collection first, because closing a form removes it from OpenForms
        ' during the loop.
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToArray
            open.Close()
        Next
        For Each saved In settings
            ' Only the in-memory values are restored; anything a test saved stays in the
            ' user.config under home.
            App.Settings(saved.Key) = saved.Value
        Next
    End Sub

    Function Click(ByVal button As ToolStripButton, ByVal text As String) As String
        f.txt.Text = text
        ' When the Copy setting is off, the clipboard keeps what it held before, and that is what
        ' comes back.
        button.PerformClick()
        Return Clipboard.GetText
    End Function

    Shared Sub Raise(ByVal target As Object, ByVal name As String, ByVal e As EventArgs)
        ' The protected OnX methods raise the event as user input would, which the public API
        ' cannot do for these controls.
        target.GetType.GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    <Fact>
    Public Sub StartTakesOnTopAndOpacityFromSettings()
        Assert.True(f.Visible)
        Assert.Equal(App.Settings.OnTop, f.TopMost)
        ' Compares after rounding to 2 decimals, because Opacity does not hold 0.8 exactly; the
        ' saved default is "0.8".
        Assert.Equal(0.8, f.Opacity, 2)
        Assert.Null(Application.OpenForms("frmabout"))
    End Sub

    <Fact>
    Public Sub UpperCaseIsWrappedAndCopied()
        ' The clipboard gets the text wrapped in the first and last characters, while txt keeps
        ' only the converted text.
        Assert.Equal(" .::  ABCD EFGH  ::. ", Click(f.ToolStripButton5, "abcd efgh"))
        Assert.Equal("ABCD EFGH", f.txt.Text)
    End Sub

    <Fact>
    Public Sub TitleCaseCapitalisesAfterEachSeparator()
        Click(f.ToolStripButton7, "hELLO world,bye!ok")
        Assert.Equal("Hello World,Bye!Ok", f.txt.Text)
    End Sub

    <Fact>
    Public Sub FirstAndLastLetterOfEachWord()
        Click(f.ToolStripButton8, "abcd efgh")
        Assert.Equal("AbcD EfgH", f.txt.Text)
    End Sub

    <Fact>
    Public Sub OddPositionsCapitalised()
        Click(f.ToolStripButton9, "abcd efgh")
        Assert.Equal("AbCd eFgH", f.txt.Text)
    End Sub

    <Fact>
    Public Sub Reversed()
        Click(f.ToolStripButton10, "abcd efgh")
        Assert.Equal("hgfe dcba", f.txt.Text)
    End Sub

    <Fact>
    Public Sub InvertCaps()
        Click(f.ToolStripButton11, "aBc D1")
        Assert.Equal("AbC d1", f.txt.Text)
    End Sub

    <Fact>
    Public Sub GradientRunsFromFirstColorToLastColor()
        Assert.Equal(" .::  <font COLOR=""#800080"">a</font><font COLOR=""#0000ff"">b</font>  ::. ", Click(f.ToolStripButton6, "ab"))
    End Sub

    <Fact>
    Public Sub CopyOffLeavesTheClipboardAlone()
        ' Dispose puts Copy back to its earlier value for the next test.
        App.Settings.Copy = False
        Clipboard.SetText("kept")
        Assert.Equal("kept", Click(f.ToolStripButton5, "abc"))
        Assert.Equal("ABC", f.txt.Text)
    End Sub

    <Fact>
    Public Sub DoubleClickPutsTheLastResultBack()
        Click(f.ToolStripButton6, "ab")
        Raise(f.txt, "OnDoubleClick", EventArgs.Empty)
        ' The double-click restores the last converted result without the wrapping characters.
        Assert.Equal("<font COLOR=""#800080"">a</font><font COLOR=""#0000ff"">b</font>", f.txt.Text)
    End Sub

    <Fact>
    Public Sub AboutButtonAndF1OpenTheAboutWindow()
        f.ToolStripButton4.PerformClick()
        Dim about As frmabout = Application.OpenForms("frmabout")
        Assert.True(about.Visible)
        ' Depends on the test build's assembly version.
        Assert.Contains("Version 1.0.0.0", about.Label1.Text)
        about.Close()
        Raise(f.txt, "OnKeyDown", New KeyEventArgs(Keys.F1))
        Assert.True(Application.OpenForms("frmabout").Visible)
    End Sub

    <Fact>
    Public Sub TitleBarDragsAndCloses()
        Dim at As Point = f.Location
        ' Press at (100,10) and move to (130,5) with the left button held: the offset is +30,-5.
        ' The later move with no button held must not shift the form, so it ends at X+30, Y-5.
        Raise(f.ToolStripLabel1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 100, 10, 0))
        Raise(f.ToolStripLabel1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 130, 5, 0))
        Raise(f.ToolStripLabel1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 130, 5, 0))
        Raise(f.ToolStripLabel1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 200, 50, 0))
        Assert.Equal(New Point(at.X + 30, at.Y - 5), f.Location)
        ' A form shown modelessly is disposed when it closes.
        f.ToolStripButton3.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub SettingsWindowSavesEveryValue()
        Dim stn As frmstn = OpenSettings()
        Assert.Equal(" .:: ", stn.txtFirst.Text)
        stn.chkOnTop.Checked = False
        stn.chkCopy.Checked = False
        stn.numOpacity.Value = 0.5D
        stn.txtFirst.Text = "<<"
        stn.txtLast.Text = ">>"
        stn.btnFirstColor.BackColor = Color.Lime
        stn.btnLastColor.BackColor = Color.Yellow
        stn.grd.Rows.Clear()
        stn.grd.Rows.Add("a", "b")
        stn.btnSave.PerformClick()
        ' Reload reads the saved file again, so the checks see what Save wrote rather than the
        ' in-memory values.
        App.Settings.Reload()
        ' ToWin32 gives R + G*256 + B*65536. Lime (0,255,0) is 65280, and Yellow (255,255,0) is
        ' 255 + 65280 = 65535.
        Assert.Equal({"False", "False", "0.5", "<<", ">>", "65280", "65535"}, {App.Settings.OnTop.ToString, App.Settings.Copy.ToString, App.Settings.Opacity, App.Settings.FirstChars, App.Settings.LastChars, App.Settings.FirstColor, App.Settings.LastColor})
        ' btnSave closed the window, so opening it again runs its Load, which reads the pairs back
        ' from the file.
        stn = OpenSettings()
        Assert.Equal("b", stn.grd.Rows(0).Cells(1).Value)
        ' A second Form1 reads the saved OnTop and Opacity values at Load.
        Dim restarted As New Form1
        restarted.Show()
        Assert.False(restarted.TopMost)
        Assert.Equal(0.5, restarted.Opacity, 2)
    End Sub

    <Fact>
    Public Sub SettingsNeverAssignedKeepTheirValuesThroughASave()
        ' With no user.config, a new MySettings holds only the defaults, none of them assigned.
        For Each saved As String In IO.Directory.GetFiles(home, "user.config", IO.SearchOption.AllDirectories)
            IO.File.Delete(saved)
        Next
        ' A separate instance leaves the shared App.Settings and its loaded values untouched.
        Dim fresh As New App.MySettings
        Assert.Equal("0.8", fresh.Opacity)
        fresh.Save()
        Dim again As New App.MySettings
        ' The SettingsSaving handler in MySettings makes the save write real defaults, so they
        ' read back unchanged.
        Assert.Equal({"True", "True", "0.8", "255", "16711680"}, {again.OnTop.ToString, again.Copy.ToString, again.Opacity, again.FirstColor, again.LastColor})
    End Sub

    Function OpenSettings() As frmstn
        f.ToolStripButton1.PerformClick()
        Return Application.OpenForms("frmstn")
    End Function

    <Fact>
    Public Sub PairsFromTheSettingsWindowReplaceIgnoringCaseInListOrder()
        Dim stn As frmstn = OpenSettings()
        stn.grd.Rows.Clear()
        stn.grd.Rows.Add("TEH", "the")
        stn.grd.Rows.Add("the cat", "a dog")
        stn.btnSave.PerformClick()
        ' Order matters: TEH→the turns the text into "the cat sat, the cat ran", and only then
        ' does "the cat"→"a dog" match. With the rows swapped, "teh cat" would never match the
        ' second pair.
        Assert.Equal(" .::  a dog sat, a dog ran  ::. ", Click(f.ToolStripButton12, "teh cat sat, Teh CAT ran"))
    End Sub

    <Fact>
    Public Sub NoPairsFileLeavesTextAsItIs()
        ' The same path that ApplicationData resolves to under XDG_CONFIG_HOME.
        Dim pairs As String = IO.Path.Combine(home, "config", "ChatSpeed2", "AisB.txt")
        If IO.File.Exists(pairs) Then IO.File.Delete(pairs)
        Assert.Equal(" .::  teh cat  ::. ", Click(f.ToolStripButton12, "teh cat"))
        ' AisBOpen assigns an empty array when the file is missing, so MyAisB is empty rather than
        ' Nothing.
        Assert.Empty(App.MyProject.Forms.frmstn.MyAisB)
    End Sub
End Class
