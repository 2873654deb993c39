''' <summary>
''' Edits a set of hotkey strings kept in WinNumpadPosition.ini next to the executable. On load, the
''' form builds the full INI path once into iniFileName and fills each text box from a section/key
''' pair. Save writes the same pairs back through PutIni and closes the form. Whenever a text box
''' loses focus, the Leave handler stores it in lastLeftBox, and the Set and Delete buttons then act
''' on that box. A box must therefore get focus before either button does anything. Set builds the
''' value from the modifier check boxes and the combo box text.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' The ANSI entry points are declared with Declare, so the String arguments are marshaled as
    ''' ANSI text. The write call creates the file or section if it does not exist yet.
    ''' </summary>
    Declare Function WritePrivateProfileString Lib "KERNEL32.DLL" Alias "WritePrivateProfileStringA" _
    (ByVal lpAppName As String, _
     ByVal lpKeyName As String, _
     ByVal lpString As String, _
     ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' When the key is missing, the API copies lpDefault into the buffer, which is the empty string
    ''' for every call here.
    ''' </summary>
    Declare Function GetPrivateProfileString Lib "KERNEL32.DLL" _
                                    Alias "GetPrivateProfileStringA" ( _
         ByVal lpAppName As String, _
         ByVal lpKeyName As String, _
         ByVal lpDefault As String, _
         ByVal lpReturnedString As String, _
         ByVal nSize As Integer, _
         ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' Full path of the INI file, set once in Form1_Load. Every later GetIni and PutIni call uses
    ''' it, so it must be set before any read or write.
    ''' </summary>
    Dim iniFileName As String
    ''' <summary>
    ''' The text box the Set and Delete buttons act on.
    ''' </summary>
    Dim lastLeftBox As Control = Nothing
    ''' <summary>
    ''' Holds only the ToolTip created by the most recent ToolTipAll call.
    ''' </summary>
    Dim ToolTip1 As ToolTip

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolTipSetting()

        ' The file lives beside the executable. A backslash is appended only when StartupPath
        ' lacks one, so "C:\App" becomes "C:\App\WinNumpadPosition.ini".
        iniFileName = "WinNumpadPosition.ini"
        Dim mPath As String = Application.StartupPath
        If (mPath.EndsWith("\")) = False Then
            mPath &= "\"

        End If
        iniFileName = mPath & iniFileName

        ''=====================================================
        ''画面をロードする際に、記録されている情報を進展する
        TextBox1.Text = GetIni("WinMoveHotkey", "leftUp", "", iniFileName)
        TextBox2.Text = GetIni("WinMoveHotkey", "left", "", iniFileName)
        TextBox3.Text = GetIni("WinMoveHotkey", "leftDown", "", iniFileName)
        TextBox4.Text = GetIni("WinMoveHotkey", "up", "", iniFileName)
        TextBox5.Text = GetIni("WinMoveHotkey", "middle", "", iniFileName)
        TextBox6.Text = GetIni("WinMoveHotkey", "down", "", iniFileName)
        TextBox7.Text = GetIni("WinMoveHotkey", "rightUp", "", iniFileName)
        TextBox8.Text = GetIni("WinMoveHotkey", "right", "", iniFileName)
        ' The profile API matches section and key names case-insensitively, so "rightdown" here
        ' reads what Save writes as "rightDown".
        TextBox9.Text = GetIni("WinMoveHotkey", "rightdown", "", iniFileName)
        TextBox_monitor.Text = GetIni("MonitorMove", "monitor", "", iniFileName)

        TextBox_foreground.Text = GetIni("OperatingOptions", "foreground", "", iniFileName)

        TextBox_semitransparent.Text = GetIni("OperatingOptions", "semitransparent", "", iniFileName)

        TextBox_maximization.Text = GetIni("OperatingOptions", "maximization", "", iniFileName)

    End Sub

    '''<summary>入力内容をIniファイルへセーブ</summary>
    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
        ' Section "WinMoveHotKey" differs from the load code only in case, which the profile API
        ' ignores.
        PutIni("WinMoveHotKey", "leftUp", TextBox1.Text, iniFileName)
        PutIni("WinMoveHotKey", "left", TextBox2.Text, iniFileName)
        PutIni("WinMoveHotKey", "leftDown", TextBox3.Text, iniFileName)
        PutIni("WinMoveHotKey", "Up", TextBox4.Text, iniFileName)
        PutIni("WinMoveHotKey", "middle", TextBox5.Text, iniFileName)
        PutIni("WinMoveHotKey", "down", TextBox6.Text, iniFileName)
        PutIni("WinMoveHotKey", "rightUp", TextBox7.Text, iniFileName)
        PutIni("WinMoveHotKey", "right", TextBox8.Text, iniFileName)
        PutIni("WinMoveHotKey", "rightDown", TextBox9.Text, iniFileName)
        PutIni("MonitorMove", "monitor", TextBox_monitor.Text, iniFileName)

        PutIni("OperatingOptions", "foreground", TextBox_foreground.Text, iniFileName)

        PutIni("OperatingOptions", "semitransparent", TextBox_semitransparent.Text, iniFileName)

        PutIni("OperatingOptions", "maximization", TextBox_maximization.Text, iniFileName)

        'プログラムを終わる
        Me.Close()
    End Sub

    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        'プログラムを終わる
        Me.Close()
    End Sub

    Private Sub Button_Setting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Setting.Click
        Try
            ' lastLeftBox stays Nothing until some text box has lost focus, so until then the
            ' button does nothing.
            If lastLeftBox IsNot Nothing Then
                ' Example: with Ctrl and Alt checked and "F1" in the combo box, the result is
                ' "^!F1". With no box checked, ModifierText returns Nothing, which VB concatenates
                ' as empty, giving "F1".
                lastLeftBox.Text = ModifierText() & ComboBox1.Text
            End If
        Catch ex As Exception
            ' Any failure is shown to the user as the full exception text instead of ending the
            ' program.
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub Button_Delete_Click(sender As System.Object, e As System.EventArgs) Handles Button_Delete.Click
        Try
            If lastLeftBox IsNot Nothing Then
                ' Clears the box, so a later Save writes an empty value for that key.
                lastLeftBox.Text = Nothing
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBox_Leave(sender As System.Object, e As System.EventArgs) _
        Handles TextBox_monitor.Leave, TextBox_maximization.Leave, TextBox_foreground.Leave, _
        TextBox_semitransparent.Leave, _
        TextBox9.Leave, TextBox8.Leave, TextBox7.Leave, TextBox6.Leave, _
        TextBox5.Leave, TextBox3.Leave, TextBox4.Leave, TextBox2.Leave, TextBox1.Leave
        ' Leave fires when the Set or Delete button takes focus, so lastLeftBox holds the text box
        ' the user was editing when those buttons' Click handlers run.
        lastLeftBox = sender
    End Sub

    ''Checkの状態を成型する
    Public Function ModifierText() As String
        ' Starts as Nothing, and VB's &= treats Nothing as an empty string. The symbols are
        ' appended in a fixed order: Ctrl, Shift, Alt, Win.
        Dim strIniText As String = Nothing
        If CheckBox_Ctrl.Checked = True Then
            strIniText &= "^"
        End If
        If CheckBox_Shift.Checked = True Then
            strIniText &= "+"
        End If

        If CheckBox_Alt.Checked = True Then
            strIniText &= "!"
        End If
        If CheckBox_Win.Checked = True Then
            strIniText &= "#"
        End If

        Return strIniText
    End Function

    Private Sub ToolTipSetting()
        ToolTipAll(Label1, "左上")
        ToolTipAll(TextBox1, "左上")
        ToolTipAll(Label2, "左")
        ToolTipAll(TextBox2, "左")
        ToolTipAll(Label3, "左下")
        ToolTipAll(TextBox3, "左下")
        ToolTipAll(Label4, "上")
        ToolTipAll(TextBox4, "上")
        ToolTipAll(Label5, "中央")
        ToolTipAll(TextBox5, "中央")
        ToolTipAll(Label6, "下")
        ToolTipAll(TextBox6, "下")
        ToolTipAll(Label7, "右上")
        ToolTipAll(TextBox7, "右上")
        ToolTipAll(Label8, "右")
        ToolTipAll(TextBox8, "右")
        ToolTipAll(Label9, "右下")
        ToolTipAll(TextBox9, "右下")
    End Sub

    Private Sub ToolTipAll(ByVal Cont As Control, ByVal ToolTipText As String)
        ' Each call makes a new ToolTip and overwrites the field, so every label and text box has
        ' its own instance with identical timing settings.
        ToolTip1 = New ToolTip()

        '初期表示までの時間（ミリ秒）
        ToolTip1.InitialDelay = 500

        '再表示までの時間（ミリ秒）
        ToolTip1.ReshowDelay = 1000

        '表示自動消去までの時間（ミリ秒）
        ToolTip1.AutoPopDelay = 10000

        'ToolTip を表示するかどうか
        ToolTip1.ShowAlways = True

        'コントロールを登録する
        ToolTip1.SetToolTip(Cont, ToolTipText)
    End Sub

    Public Function GetIni(ByVal ApName As String, ByVal KeyName As String, ByVal Defaults As String, ByVal Filename As String) As String
        '	セクション名、キー名、（なし）、文字列を入れる箱、文字列を入れる箱の長さ、ファイル名
        Dim temp As String
        ' 255 spaces form the buffer the API fills, and Len(temp) tells it the buffer's capacity.
        temp = Space(255)
        GetPrivateProfileString(ApName, KeyName, Defaults, temp, Len(temp), Filename)

        ' The API ends the value with a null character, and only the text before it is kept.
        ' Example: for "^+a" the null is at position 4, so Left keeps 3 characters.
        Return Microsoft.VisualBasic.Left(temp, InStr(temp, Chr(0)) - 1)
    End Function

    Public Sub PutIni(ByVal ApName As String, ByVal KeyName As String, ByVal Param As String, ByVal Filename As String)
        ' The value is written as given.
        WritePrivateProfileString(ApName, KeyName, Param, Filename)
    End Sub
End Class
