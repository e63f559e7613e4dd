''' <summary>
''' Edits a grid of button texts that is loaded from and saved to a comma-separated file, showing
''' one page of it at a time in twenty text boxes. textTemp holds the whole grid: readCSV fills it
''' from disk, setTextToBox copies one page into the boxes and records it in nowIndex, and saveToDim
''' copies the boxes back into that same page. List item 0 is the top menu, built from column 0 of
''' every row, and item n shows columns 1 onward of row n. Page changes and saves run saveToDim
''' first so edits in the boxes are kept, and a successful save makes the main form reload the file.
''' </summary>
Public Class formText
    ''' <summary>
    ''' 読み込まれるCSVファイル
    ''' </summary>
    Dim filePath As String = ""
    ''' <summary>
    ''' textTemp(行, 列)
    ''' </summary>
    Dim textTemp(NumButton, NumButton) As String

    ''' <summary>
    ''' Page currently shown in the boxes: 0 means the top menu (column 0 of every row), and any
    ''' other value is the row whose columns 1 onward are shown. saveToDim writes back to this page,
    ''' so it is set only through setTextToBox.
    ''' </summary>
    Dim nowIndex As Integer

    Private Sub formText_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reads the file name from the Base/Name key of the user INI into a 256-character buffer.
        ' If the key is missing, the default is already a full path, and Path.Combine below
        ' returns a rooted second argument unchanged.
        Dim filename As New System.Text.StringBuilder
        filename.Capacity = 256
        GetPrivateProfileString("Base", "Name", IO.Path.Combine(publicDim.dirData, "default.csv"), filename, filename.Capacity, publicDim.userIni)

        readCSV(IO.Path.Combine(publicDim.dirData, filename.ToString))
    End Sub

    Private Sub toolbtnNew_Click(sender As Object, e As EventArgs) Handles toolbtnNew.Click, menuNew.Click
        ' An empty path clears the grid and filePath without reading, because VB compares an empty
        ' string equal to Nothing. readCSV then skips makeList, so it is called here. The cleared
        ' filePath makes Overwrite fall back to the save dialog.
        readCSV("")
        makeList()

        ' Only text boxes placed directly inside tableEdit are blanked.
        For Each ct As Control In tableEdit.Controls
            If TypeOf ct Is TextBox Then
                ct.Text = ""

            End If
        Next
    End Sub

    ' ファイル選択ダイアログの表示
    Private Sub openText_Click(sender As Object, e As EventArgs) Handles toolbtnOpen.Click, menuOpen.Click
        With formMain.openDialog
            .Title = "ボタンデータを開く"
            .InitialDirectory = publicDim.dirData
            .FileName = ""
            .Filter = "ユーザーファイル(*.csv)|*.csv"

            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Loading replaces the whole grid, so unsaved edits are discarded without a
                ' prompt.
                readCSV(.FileName)
            Else
                Exit Sub
            End If
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds the list so that item n matches row n of textTemp: item 0 is the fixed top menu
    ''' entry, and items 1 to NumButton are the column 0 labels. Clearing the items also drops the
    ''' current selection.
    ''' </summary>
    Private Sub makeList()
        With lstMenuText
            .Items.Clear()
            .Items.Add("トップメニュー")
            For x As Integer = 1 To NumButton
                .Items.Add(textTemp(x, 0))
            Next
        End With

    End Sub

    Private Sub readCSV(filename As String)

        ' The grid is blanked before reading, so rows or fields the file lacks never keep values
        ' from a previously loaded file.
        filePath = filename

        'はじめに配列を埋める
        For y As Integer = 1 To NumButton
            For x As Integer = 0 To NumButton
                textTemp(y, x) = ""
            Next
        Next


        'ファイルパスが未選択の場合
        If filename = Nothing Then

        Else

            ' Errors while opening or reading are swallowed. Rows read before the failure stay
            ' filled, the rest stay blank, and the list and boxes are still refreshed below.
            Try
                Dim sr As New IO.StreamReader(filename, System.Text.Encoding.Default)

                For y As Integer = 1 To NumButton
                    If sr.EndOfStream Then
                        For x As Integer = 0 To NumButton
                            textTemp(y, x) = ""
                        Next
                    Else
                        ' Each line is one row. Fields past column NumButton are ignored and
                        ' missing ones become empty; for example, the line "A,B" gives column 0
                        ' "A", column 1 "B", and empty strings for the rest.
                        Dim textSplit() As String = Split(sr.ReadLine(), ",")
                        For x As Integer = 0 To NumButton
                            If x > textSplit.Length - 1 Then
                                textTemp(y, x) = ""
                            Else
                                textTemp(y, x) = textSplit(x)
                            End If
                        Next
                    End If
                Next
                sr.Close()
            Catch ex As Exception

            End Try

            makeList()
            ' Opens on the top menu page, which also resets nowIndex to 0.
            setTextToBox(0)
        End If

    End Sub

    Private Sub saveToDim()
        Try
            ' On the top menu page, the twenty boxes are column 0 of rows 1 to 20. The list is
            ' rebuilt so edited labels show in it at once.
            If nowIndex = 0 Then
                textTemp(1, 0) = txb01.Text
                textTemp(2, 0) = txb02.Text
                textTemp(3, 0) = txb03.Text
                textTemp(4, 0) = txb04.Text
                textTemp(5, 0) = txb05.Text
                textTemp(6, 0) = txb06.Text
                textTemp(7, 0) = txb07.Text
                textTemp(8, 0) = txb08.Text
                textTemp(9, 0) = txb09.Text
                textTemp(10, 0) = txb10.Text
                textTemp(11, 0) = txb11.Text
                textTemp(12, 0) = txb12.Text
                textTemp(13, 0) = txb13.Text
                textTemp(14, 0) = txb14.Text
                textTemp(15, 0) = txb15.Text
                textTemp(16, 0) = txb16.Text
                textTemp(17, 0) = txb17.Text
                textTemp(18, 0) = txb18.Text
                textTemp(19, 0) = txb19.Text
                textTemp(20, 0) = txb20.Text

                makeList()

            Else
                ' On any other page, the boxes are columns 1 to 20 of row nowIndex.
                textTemp(nowIndex, 1) = txb01.Text
                textTemp(nowIndex, 2) = txb02.Text
                textTemp(nowIndex, 3) = txb03.Text
                textTemp(nowIndex, 4) = txb04.Text
                textTemp(nowIndex, 5) = txb05.Text
                textTemp(nowIndex, 6) = txb06.Text
                textTemp(nowIndex, 7) = txb07.Text
                textTemp(nowIndex, 8) = txb08.Text
                textTemp(nowIndex, 9) = txb09.Text
                textTemp(nowIndex, 10) = txb10.Text
                textTemp(nowIndex, 11) = txb11.Text
                textTemp(nowIndex, 12) = txb12.Text
                textTemp(nowIndex, 13) = txb13.Text
                textTemp(nowIndex, 14) = txb14.Text
                textTemp(nowIndex, 15) = txb15.Text
                textTemp(nowIndex, 16) = txb16.Text
                textTemp(nowIndex, 17) = txb17.Text
                textTemp(nowIndex, 18) = txb18.Text
                textTemp(nowIndex, 19) = txb19.Text
                textTemp(nowIndex, 20) = txb20.Text
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lstMenuText_Click(sender As Object, e As EventArgs) Handles lstMenuText.Click
        ' The selection is read before saveToDim because saving the top menu page calls makeList,
        ' which clears the list and its selection.
        Dim selIndex As Integer = lstMenuText.SelectedIndex
        If selIndex < 0 Then Exit Sub
        ' The page being left is saved before the new one is loaded. In the reverse order, the
        ' boxes would already hold the new page, and the edits would be lost or written into the
        ' wrong row.
        saveToDim()
        setTextToBox(selIndex)
    End Sub

    Private Sub setTextToBox(selectIndex As Integer)

        nowIndex = selectIndex
        Try
            If selectIndex = 0 Then
                txb01.Text = textTemp(1, 0)
                txb02.Text = textTemp(2, 0)
                txb03.Text = textTemp(3, 0)
                txb04.Text = textTemp(4, 0)
                txb05.Text = textTemp(5, 0)
                txb06.Text = textTemp(6, 0)
                txb07.Text = textTemp(7, 0)
                txb08.Text = textTemp(8, 0)
                txb09.Text = textTemp(9, 0)
                txb10.Text = textTemp(10, 0)
                txb11.Text = textTemp(11, 0)
                txb12.Text = textTemp(12, 0)
                txb13.Text = textTemp(13, 0)
                txb14.Text = textTemp(14, 0)
                txb15.Text = textTemp(15, 0)
                txb16.Text = textTemp(16, 0)
                txb17.Text = textTemp(17, 0)
                txb18.Text = textTemp(18, 0)
                txb19.Text = textTemp(19, 0)
                txb20.Text = textTemp(20, 0)

            Else
                txb01.Text = textTemp(selectIndex, 1)
                txb02.Text = textTemp(selectIndex, 2)
                txb03.Text = textTemp(selectIndex, 3)
                txb04.Text = textTemp(selectIndex, 4)
                txb05.Text = textTemp(selectIndex, 5)
                txb06.Text = textTemp(selectIndex, 6)
                txb07.Text = textTemp(selectIndex, 7)
                txb08.Text = textTemp(selectIndex, 8)
                txb09.Text = textTemp(selectIndex, 9)
                txb10.Text = textTemp(selectIndex, 10)
                txb11.Text = textTemp(selectIndex, 11)
                txb12.Text = textTemp(selectIndex, 12)
                txb13.Text = textTemp(selectIndex, 13)
                txb14.Text = textTemp(selectIndex, 14)
                txb15.Text = textTemp(selectIndex, 15)
                txb16.Text = textTemp(selectIndex, 16)
                txb17.Text = textTemp(selectIndex, 17)
                txb18.Text = textTemp(selectIndex, 18)
                txb19.Text = textTemp(selectIndex, 19)
                txb20.Text = textTemp(selectIndex, 20)
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub saveText_Click(sender As Object, e As EventArgs) Handles toolbtnSave.Click, menuSave.Click
        showSaveDialog()
    End Sub

    Private Sub toolbtnOverWrite_Click(sender As Object, e As EventArgs) Handles toolbtnOverWrite.Click, menuOverWrite.Click
        ' An empty path, as after New, gives nothing to overwrite, so a file name is asked for
        ' instead.
        If filePath <> Nothing Then
            saveToCSV()
        Else
            showSaveDialog()
        End If
    End Sub

    Private Sub showSaveDialog()
        With formMain.saveDialog
            .InitialDirectory = publicDim.dirData
            .FileName = ""
            .Filter = "CSVファイル(*.csv)|*.csv"
            .DefaultExt = "csv"
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                ' filePath changes before writing, so even if the write fails, a later Overwrite
                ' targets this newly chosen file.
                filePath = .FileName
                saveToCSV()
            Else
                Exit Sub
            End If
        End With

    End Sub

    Private Sub saveToCSV()
        ' The visible boxes are pulled into the grid first, so the file includes edits not yet
        ' saved by a page change.
        saveToDim()
        Dim output As String = Nothing
        Dim lineText(NumButton) As String

        ' Each row is written as columns 0 to NumButton joined by commas, the layout readCSV
        ' splits; with three columns holding "A", "" and "C", the line is "A,,C". lineText and
        ' output start as Nothing, which string concatenation treats as empty.
        For y As Integer = 1 To NumButton
            For x = 0 To NumButton - 1
                lineText(y) += textTemp(y, x) & ","
            Next
            lineText(y) += textTemp(y, NumButton)

            output += lineText(y) + vbCrLf
        Next
        Try

            ' False truncates instead of appending, and Encoding.Default matches the encoding
            ' readCSV reads with.
            Dim sw As New IO.StreamWriter(filePath, False, System.Text.Encoding.Default)
            sw.Write(output)
            sw.Close()
        Catch ex As Exception
            MessageBox.Show("保存時にエラーが発生しました。再度保存を実行してください", _
                            "ボタンデータ保存エラー", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            ' Returning here skips the main form reload, so the main form reloads only after the
            ' write succeeded.
            Exit Sub
        End Try

        ' The main screen reloads the saved board.
        formMain.readCSV(filePath)
    End Sub

    Private Sub thisFormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Any way of closing this form runs timerOnOff.
        timerOnOff()
    End Sub

    Private Sub formClose_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
End Class
