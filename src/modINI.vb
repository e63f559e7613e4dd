' Loads and saves the per-user settings file and the pointer to it. readIni reads the last-used
' user file path from digimoji.ini in the program folder, falls back to default.ini in the user
' folder, and hands the path to readUserIni. readUserIni sets userIni and then loads the colours,
' button CSV, font size, splitter, auto flags, timers, window state and speech settings, and
' finally records the path back as lastFile. readColor, readSoftalk and the save helpers all work
' on whichever file userIni names at the time they run.
Imports System.IO
Imports System.Text

Module modINI
    Public Sub readIni()
        Dim lastFile As New StringBuilder()
        lastFile.Capacity = 256

        GetPrivateProfileString("Base", "lastFile", Path.Combine(dirUser, "default.ini"), lastFile, lastFile.Capacity, Path.Combine(apppath, "digimoji.ini"))

        ' Both a stored path that no longer exists and a missing key end with default.ini.
        If IO.File.Exists(lastFile.ToString()) = False Then
            Call readUserIni(Path.Combine(dirUser, "default.ini"))
        Else
            Call readUserIni(lastFile.ToString())
        End If
    End Sub

    Public Sub readUserIni(ByVal fileName As String)
        ' This is set first, since readColor and every lookup below read from userIni.
        userIni = fileName

        With formMain
            Try
                Dim temp_str As New StringBuilder()
                temp_str.Capacity = 256

                ' The colours come first, because loading the board paints the buttons with them.
                Call readColor()

                Dim rcd As Integer = GetPrivateProfileString("Base", "Name", Path.Combine(dirData, "default.csv"), temp_str, temp_str.Capacity, userIni)
                ' Path.Combine returns the second part unchanged when it is rooted, so the default
                ' full path passes through. A bare name, such as one written by writeIni_CSVName,
                ' is looked for in dirData.
                Dim csvPath As String = Path.Combine(dirData, temp_str.ToString())

                If IO.File.Exists(csvPath) = True Then
                    .readCSV(csvPath)
                Else
                    MessageBox.Show("ボタンデータを読み込んで下さい", _
                                    "ボタンデータが見つかりません", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error)
                    .dirOpenCSV()
                End If

                textSize = GetPrivateProfileInt("Base", "FontSize", 14, userIni)
                AllsetFontSize()

                rcd = GetPrivateProfileInt("Base", "SplittreDistance", 20, userIni)
                ' The value is stored as a percentage of the form height: with a height of 600 and
                ' a value of 20, the splitter sits at 120.
                .containerMain.SplitterDistance = .Height * rcd / 100

                rcd = GetPrivateProfileString("Base", "autoMemo", "False", temp_str, temp_str.Capacity, userIni)
                ' CBool accepts only text such as True or False here; any other value throws, and
                ' the Catch below then skips every remaining setting, including the lastFile
                ' update.
                autoMemo = CBool(temp_str.ToString())
                rcd = GetPrivateProfileString("Base", "autoDel", "False", temp_str, temp_str.Capacity, userIni)
                autoDel = CBool(temp_str.ToString())
                rcd = GetPrivateProfileString("Base", "autoReload", "False", temp_str, temp_str.Capacity, userIni)
                autoReload = CBool(temp_str.ToString())
                Call timerOnOff()

                rcd = GetPrivateProfileString("Base", "startupMaximum", "False", temp_str, temp_str.Capacity, userIni)
                If CBool(temp_str.ToString()) = True Then
                    .WindowState = FormWindowState.Maximized
                End If

                rcd = GetPrivateProfileString("Base", "MenuText", "どうする？", temp_str, temp_str.Capacity, userIni)
                .btnMenu.Text = temp_str.ToString()

                ' Without the speech executable, volume, speed and voice keep whatever values they
                ' already held.
                If IO.File.Exists(pathSoftalk) = True Then
                    Call readSoftalk()
                End If

                .Text = "でじもじ " & String.Format("ver {0}", My.Application.Info.Version.ToString()) & _
                        "【ユーザ名:" & Path.GetFileName(userIni) & " / ボタン名:" & Path.GetFileName(csvPath) & "】"

                ' The full path is stored, so readIni finds a user file in any folder.
                rcd = WritePrivateProfileString("Base", "lastFile", userIni, Path.Combine(apppath, "digimoji.ini"))
            Catch ex As Exception
                MessageBox.Show("一部読み込めなかった設定があります。", _
                                "起動エラー", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)
            End Try
        End With
    End Sub

    Public Sub readColor()
        stFore = GetPrivateProfileInt("Color", "1stFore", -16777216, userIni)
        ndFore = GetPrivateProfileInt("Color", "2ndFore", -16777216, userIni)
        stBack = GetPrivateProfileInt("Color", "1stBack", 1, userIni)
        ndBack = GetPrivateProfileInt("Color", "2ndBack", -7478, userIni)
    End Sub

    Public Sub readSoftalk()
        volume = GetPrivateProfileInt("Softalk", "volume", 50, userIni)
        speed = GetPrivateProfileInt("Softalk", "speed", 100, userIni)
        voice = GetPrivateProfileInt("Softalk", "voice", 0, userIni)
    End Sub

    Public Sub saveUserIni()
        Try
            With formMain.saveDialog
                .InitialDirectory = dirUser
                .Filter = "ユーザーファイル(*.ini)|*.ini"
                .DefaultExt = "ini"
                If .ShowDialog() = DialogResult.OK Then
                    ' The current file is copied over any chosen target, and only then does
                    ' userIni switch to the copy, so later writes go to the new file; lastFile is
                    ' not updated here.
                    IO.File.Copy(userIni, .FileName, True)
                    userIni = .FileName
                Else
                    Exit Sub
                End If
            End With
        Catch ex As Exception
            MessageBox.Show("保存時にエラーが発生しました。再度保存を実行してください", _
                            "ユーザデータ保存エラー", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            '再読込しない
        End Try
    End Sub

    Public Sub writeIni_CSVName(ByVal fileName As String)
        ' readUserIni joins this value with dirData, so a bare file name is resolved inside the
        ' data folder.
        WritePrivateProfileString("Base", "Name", fileName, userIni)
    End Sub
End Module
