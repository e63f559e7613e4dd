''' <summary>
''' Applies the shared text size and the loaded colour settings to the buttons of the main, menu,
''' memo and admin-settings forms. AllsetFontSize runs the four font routines in turn, and
''' readUserIni calls it once textSize has been read. setMainButtonColor is separate and uses the
''' stFore/stBack or ndFore/ndBack pair that readColor fills.
''' </summary>
Module ModButton
    Sub AllsetFontSize()
        setMainFontSize()
        setMenuFont()
        setMemoFont()
        setAdminFont()
    End Sub

    Sub setMainFontSize()
        ' Only Button controls placed directly in tableMain are changed; other controls in the
        ' table keep their font.
        For Each c As Control In formMain.tableMain.Controls
            If TypeOf c Is Button Then
                c.Font = New Font("MS UI Gothic", textSize, FontStyle.Bold)
            End If
        Next
        With formMain
            .txbMain.Font = New Font("MS UI Gothic", textSize, FontStyle.Bold)
            .btnMenu.Font = New Font("MS UI Gothic", textSize, FontStyle.Bold)
            .btnBack.Font = New Font("MS UI Gothic", textSize, FontStyle.Bold)
        End With
    End Sub

    Sub setMainButtonColor()
        Dim fore As Integer
        Dim back As Integer
        ' Zero selects the first colour pair; any other value of numMainmenu selects the second.
        If numMainmenu = 0 Then
            fore = stFore
            back = stBack
        Else
            fore = ndFore
            back = ndBack
        End If

        With formMain
            For Each c As Control In .tableMain.Controls
                If TypeOf c Is Button Then
                    c.ForeColor = Color.FromArgb(fore)
                    c.BackColor = Color.FromArgb(back)
                End If
            Next
        End With
    End Sub

    Sub setMenuFont()
        For Each c As Control In formMenu.tableMenu.Controls
            If TypeOf c Is Button Then
                c.Font = New Font("MS UI Gothic", textSize, FontStyle.Bold)
                ' The colours are read from the user INI file again for each button, so an edit to
                ' that file shows on the next call.
                c.ForeColor = Color.FromArgb(GetPrivateProfileInt("Color", "menuFore", -16777216, userIni))
                c.BackColor = Color.FromArgb(GetPrivateProfileInt("Color", "menuBack", -67148, userIni))
            End If
        Next
        ' These are set after the loop, so btnClose keeps its fixed colours even if it sits in
        ' tableMenu.
        With formMenu.btnClose
            .ForeColor = Color.Black
            .BackColor = Color.LightPink
        End With
    End Sub

    Sub setMemoFont()
        With formMemo
            For Each c As Control In .tableMemo.Controls
                If TypeOf c Is Button Then
                    c.Font = New Font("MS UI Gothic", textSize, FontStyle.Bold)
                End If
            Next
            .lstMemo.Font = New Font("MS UI Gothic", textSize, FontStyle.Bold)
        End With
    End Sub

    Sub setAdminFont()
        For Each c As Control In formAdminSet.groupSample.Controls
            If TypeOf c Is Button Then
                c.Font = New Font("MS UI Gothic", textSize, FontStyle.Bold)
            End If
        Next
    End Sub
End Module
