''' <summary>
''' Drives the real Form1 as a user does: Show() opens it (that runs Form1_Load), ActiveControl
''' moves the focus so that a box's Leave fires, and PerformClick presses a button. The ini file
''' is where the form keeps it, beside the running program.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ' Each box with the section and key, in Save's spelling, that it is kept under.
    Private Shared ReadOnly Boxes As String(,) = {
        {"TextBox1", "WinMoveHotKey", "leftUp"}, {"TextBox2", "WinMoveHotKey", "left"},
        {"TextBox3", "WinMoveHotKey", "leftDown"}, {"TextBox4", "WinMoveHotKey", "Up"},
        {"TextBox5", "WinMoveHotKey", "middle"}, {"TextBox6", "WinMoveHotKey", "down"},
        {"TextBox7", "WinMoveHotKey", "rightUp"}, {"TextBox8", "WinMoveHotKey", "right"},
        {"TextBox9", "WinMoveHotKey", "rightDown"}, {"TextBox_monitor", "MonitorMove", "monitor"},
        {"TextBox_foreground", "OperatingOptions", "foreground"},
        {"TextBox_semitransparent", "OperatingOptions", "semitransparent"},
        {"TextBox_maximization", "OperatingOptions", "maximization"}}

    ''' <summary>
    ''' The constructor deletes this file and Dispose deletes it again, so each test starts with no
    ''' ini file unless it writes one itself; xUnit builds a new instance of this class for every
    ''' test.
    ''' </summary>
    Private ReadOnly iniPath As String = Path.Combine(Application.StartupPath, "WinNumpadPosition.ini")
    ''' <summary>
    ''' Set by OpenForm; Dispose disposes it unconditionally, so each test has to call OpenForm at
    ''' least once.
    ''' </summary>
    Private form As Form1

    Public Sub New()
        File.Delete(iniPath)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        File.Delete(iniPath)
    End Sub

    Private Sub OpenForm()
        form = New Form1()
        form.Show()
    End Sub

    Private Function Find(Of T As Control)(ByVal name As String) As T
        ' Searches nested controls too; an unknown name gives an empty array, so indexing it
        ' throws, and a control of another type makes DirectCast throw.
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    Private Function BoxTexts() As String()
        ' Reads the boxes in the row order of Boxes, so each index of the result matches the same
        ' row of the table.
        Return Enumerable.Range(0, Boxes.GetLength(0)).Select(Function(i) Find(Of TextBox)(Boxes(i, 0)).Text).ToArray()
    End Function

    ' Clicks into the box, then on the button, so that the box's Leave fires before the click.
    Private Sub ClickAfterLeaving(ByVal boxName As String, ByVal buttonName As String)
        Dim button = Find(Of Button)(buttonName)
        ' Focusing the box and then the button moves the focus out of the box, which raises the
        ' box's Leave before the click.
        form.ActiveControl = Find(Of TextBox)(boxName)
        form.ActiveControl = button
        button.PerformClick()
    End Sub

    Private Sub TickAndPick(ByVal key As String, ByVal ParamArray checkBoxNames As String())
        ' Every modifier box is set, and any box not named is cleared, so ticks from an earlier
        ' call never carry over into the next Set.
        For Each name In {"CheckBox_Ctrl", "CheckBox_Shift", "CheckBox_Alt", "CheckBox_Win"}
            Find(Of CheckBox)(name).Checked = checkBoxNames.Contains(name)
        Next
        Find(Of ComboBox)("ComboBox1").Text = key
    End Sub

    <Fact>
    Public Sub Open_ShowsEachSavedValueInItsBox()
        Dim lines As New List(Of String)
        For i = 0 To Boxes.GetLength(0) - 1
            ' A header is written only when the section differs from the previous row's, so rows
            ' of one section must stay together in Boxes.
            If i = 0 OrElse Boxes(i, 1) <> Boxes(i - 1, 1) Then lines.Add("[" & Boxes(i, 1) & "]")
            ' Row i gets "^Numpad" & i; for example, row 9 writes monitor=^Numpad9 under
            ' [MonitorMove].
            lines.Add(Boxes(i, 2) & "=^Numpad" & i)
        Next
        File.WriteAllLines(iniPath, lines)
        OpenForm()
        Assert.Equal(Enumerable.Range(0, Boxes.GetLength(0)).Select(Function(i) "^Numpad" & i), BoxTexts())
    End Sub

    <Fact>
    Public Sub Open_WithoutIniFile_LeavesEveryBoxEmpty()
        OpenForm()
        Assert.All(BoxTexts(), Sub(text) Assert.Equal("", text))
    End Sub

    <Fact>
    Public Sub Set_PutsTickedModifiersAndKeyIntoTheBoxLastLeft()
        OpenForm()
        TickAndPick("Numpad8", "CheckBox_Ctrl", "CheckBox_Alt")
        ClickAfterLeaving("TextBox3", "Button_Setting")
        Assert.Equal("^!Numpad8", Find(Of TextBox)("TextBox3").Text)
    End Sub

    <Fact>
    Public Sub Set_OrdersModifiersCtrlShiftAltWin_AndWithNoneGivesJustTheKey()
        OpenForm()
        ' The boxes are named in reverse order, yet the expected text keeps Ctrl ^, Shift +, Alt
        ' !, Win # in that fixed order.
        TickAndPick("Numpad4", "CheckBox_Win", "CheckBox_Alt", "CheckBox_Shift", "CheckBox_Ctrl")
        ClickAfterLeaving("TextBox2", "Button_Setting")
        Assert.Equal("^+!#Numpad4", Find(Of TextBox)("TextBox2").Text)
        TickAndPick("Numpad6")
        ClickAfterLeaving("TextBox8", "Button_Setting")
        Assert.Equal("Numpad6", Find(Of TextBox)("TextBox8").Text)
    End Sub

    <Fact>
    Public Sub SetAndDelete_BeforeAnyBoxWasLeft_ChangeNothing()
        File.WriteAllLines(iniPath, {"[WinMoveHotKey]", "middle=^Numpad5"})
        OpenForm()
        Dim before = BoxTexts()
        TickAndPick("Numpad8", "CheckBox_Ctrl")
        ' Clicked without the focus ever leaving a box, so no box has been left yet.
        Find(Of Button)("Button_Setting").PerformClick()
        Find(Of Button)("Button_Delete").PerformClick()
        Assert.Equal(before, BoxTexts())
    End Sub

    <Fact>
    Public Sub Delete_EmptiesTheBoxLastLeft()
        File.WriteAllLines(iniPath, {"[MonitorMove]", "monitor=^Numpad0"})
        OpenForm()
        ClickAfterLeaving("TextBox_monitor", "Button_Delete")
        Assert.Equal("", Find(Of TextBox)("TextBox_monitor").Text)
    End Sub

    <Fact>
    Public Sub Save_WritesEveryBoxAndCloses_AndTheNextStartShowsThem()
        ' The header is spelled with a lowercase k, unlike the section name Save uses.
        File.WriteAllLines(iniPath, {"[WinMoveHotkey]", "leftUp=^Numpad7"})
        OpenForm()
        ' Row 0 gets an empty text and every other row gets "#Numpad" & i; for example, row 12
        ' gets "#Numpad12", and row 0 must still be saved as "leftUp=".
        Dim typed = Enumerable.Range(0, Boxes.GetLength(0)).Select(Function(i) If(i = 0, "", "#Numpad" & i)).ToArray()
        For i = 0 To Boxes.GetLength(0) - 1
            Find(Of TextBox)(Boxes(i, 0)).Text = typed(i)
        Next
        Find(Of Button)("Button_Save").PerformClick()
        ' Closing a form opened with Show disposes it, so IsDisposed shows that Save closed the
        ' form.
        Assert.True(form.IsDisposed)
        Dim saved = File.ReadAllLines(iniPath)
        Assert.Contains("leftUp=", saved)
        Assert.Contains("[OperatingOptions]", saved)
        ' A fresh form reads the file that Save wrote; Dispose later disposes only this second
        ' form.
        OpenForm()
        Assert.Equal(typed, BoxTexts())
    End Sub

    <Fact>
    Public Sub Cancel_ClosesAndWritesNothing()
        File.WriteAllLines(iniPath, {"[WinMoveHotKey]", "left=^Numpad4"})
        OpenForm()
        Find(Of TextBox)("TextBox2").Text = "^Numpad1"
        Find(Of Button)("Button_Cancel").PerformClick()
        Assert.True(form.IsDisposed)
        ' The file must match the two lines written before opening, proving that Cancel wrote
        ' nothing.
        Assert.Equal({"[WinMoveHotKey]", "left=^Numpad4"}, File.ReadAllLines(iniPath))
    End Sub
End Class
