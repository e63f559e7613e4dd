' Moves keyboard focus across the main, menu and memo forms and sets the shared timer interval.
' moveFocus brings the named form to the front and focuses the control that nowFocusBtn indexes on
' that form, with each form reading that index through its own mapping. On the main form moveFocus
' may itself raise or reset nowFocusBtn when it skips controls. timerOnOff is run from readUserIni
' after the user file is loaded.
Option Explicit On 

Module modTimer

    Public Sub moveFocus(ByVal strFormName As String)
        ' An unknown form name does nothing.
        Select Case strFormName
            Case "formMain"
                With formMain
                    .Activate()
                    .BringToFront()
                    ' On formMain, 0 and 1 are the menu button and the text box, 2 is the back
                    ' button or Button01, and 3 and above map to Button(n-2), so 5 focuses
                    ' Button03.
                    Select Case nowFocusBtn
                        Case 0  'メニューボタンにフォーカス
                            .btnMenu.Focus()
                        Case 1  'テキストボックスにフォーカス
                            .txbMain.Focus()
                        Case 2  '先頭のボタンにフォーカス
                            With formMain
                                ' The back button is skipped while disabled or locked. Then
                                ' nowFocusBtn is bumped so it keeps mapping to Button01.
                                If .btnBack.Enabled = False Or .btnBack.Text <> "戻る" Then  '第二階層のとき
                                    nowFocusBtn += 1
                                    .Button01.Focus()
                                Else
                                    .btnBack.Focus()
                                End If
                            End With
                        Case Else
                            ' Buttons whose text is empty are skipped by raising nowFocusBtn,
                            ' because VB treats an empty string as equal to Nothing here. Starting
                            ' at 20 with Button18 and Button19 blank, it stops at 22 for Button20;
                            ' if that button is also blank, it wraps to 0 and focuses the menu
                            ' button.
                            Do While .tableMain.Controls("Button" & (nowFocusBtn - 2).ToString("00")).Text = Nothing
                                If nowFocusBtn >= 22 Then
                                    nowFocusBtn = 0
                                    .btnMenu.Focus()
                                    Return
                                Else
                                    nowFocusBtn += 1
                                End If
                            Loop
                            .tableMain.Controls("Button" & (nowFocusBtn - 2).ToString("00")).Focus()
                    End Select
                End With
            Case "formMenu"
                With formMenu
                    .Activate()
                    .BringToFront()
                    ' The menu and memo forms map 0 upward to fixed buttons; a value past their
                    ' last case only activates the form and changes no focus.
                    Select Case nowFocusBtn
                        Case 0
                            .btnBackSpace.Focus()
                        Case 1
                            .btnAllDel.Focus()
                        Case 2
                            .btnClose.Focus()
                        Case 3
                            .btnUndo.Focus()
                        Case 4
                            .btnMemo.Focus()
                        Case 5
                            .btnOpenMemo.Focus()
                        Case 6
                            .btnFontSize.Focus()
                    End Select
                End With
            Case "formMemo"
                With formMemo
                    .Activate()
                    .BringToFront()
                    Select Case nowFocusBtn
                        Case 0
                            .btnTo5Up.Focus()
                        Case 1
                            .btnToUp.Focus()
                        Case 2
                            .btnToDown.Focus()
                        Case 3
                            .btnTo5Down.Focus()
                        Case 4
                            .btnClose.Focus()
                    End Select
                End With
            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' The interval is in milliseconds. 60, which is the default and also what zero or negative
    ''' values and the settings screen's 60 seconds (60000) become, turns timerMain off. The menu and
    ''' memo timers only get the interval here; their enabled state is left alone.
    ''' </summary>
    Public Sub timerOnOff()
        Dim timer As Integer = GetPrivateProfileInt("Base", "timerInteval", 60, userIni)

        If timer <= 0 Or timer = 60000 Then
            timer = 60
        End If

        With formMain
            ' Only timerMain is switched on or off. For example, a stored 3000 enables it with a
            ' 3-second tick and also gives the menu and memo timers 3000.
            If timer = 60 Then
                .timerMain.Enabled = False
            Else
                .timerMain.Enabled = True
                .timerMain.Interval = timer
            End If
        End With

        With formMenu
            .timerMenu.Interval = timer
        End With

        With formMemo
            .TimerMemo.Interval = timer
        End With

    End Sub
End Module
