Public Class MainForm

    ''' <summary>
    ''' Culture names in the order of the Language enum: 简体中文, 英文, 繁体中文.
    ''' </summary>
    Private ReadOnly CultureNames() As String = {"zh-CN", "en", "zh-TW"}

    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        HGM_Action_Init()
        ApplyLanguage(My.Settings.Language)
    End Sub

    Private Sub mnuChinese_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuChinese.Click
        ApplyLanguage(Language.简体中文)
    End Sub

    Private Sub mnuEnglish_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuEnglish.Click
        ApplyLanguage(Language.英文)
    End Sub

    Private Sub mnuTraditional_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTraditional.Click
        ApplyLanguage(Language.繁体中文)
    End Sub

    ''' <summary>
    ''' Stores language n, localizes the form, and rebuilds the quantity rows and the alarm names in
    ''' that language.
    ''' </summary>
    Private Sub ApplyLanguage(ByVal n As Language)
        My.Settings.Language = n
        LanguageHelper.changeLanguage(CultureNames(n), Me)
        Add_Item(lvwItem)
        AlarmName()
        ' Add_Item starts every row unchecked with Series_ID -1, so the chosen rows are marked again.
        For series As Integer = 0 To 2
            Dim row As Integer = SeriesRow(series)
            If row >= 0 Then
                Dim info As Item_Info = lvwItem.Items(row).Tag
                info.Series_ID = series
                lvwItem.Items(row).Tag = info
                lvwItem.Items(row).Checked = True
            End If
        Next
        FillData()
    End Sub

    ''' <summary>
    ''' The lvwItem row stored in the setting Series0, Series1 or Series2; -1 for none.
    ''' </summary>
    Private Property SeriesRow(ByVal series As Integer) As Integer
        Get
            Return My.Settings("Series" & series)
        End Get
        Set(ByVal value As Integer)
            My.Settings("Series" & series) = CSByte(value)
        End Set
    End Property

    ''' <summary>
    ''' A checked row takes the first free series, an unchecked one frees its series. With all three
    ''' series taken the check is undone.
    ''' </summary>
    Private Sub lvwItem_ItemChecked(ByVal sender As Object, ByVal e As ItemCheckedEventArgs) Handles lvwItem.ItemChecked
        Dim info As Item_Info = e.Item.Tag
        If e.Item.Checked Then
            ' A row that already has its series is being marked again after Add_Item.
            If info.Series_ID >= 0 Then Exit Sub
            For series As Integer = 0 To 2
                If SeriesRow(series) < 0 Then
                    SeriesRow(series) = e.Item.Index
                    info.Series_ID = series
                    e.Item.Tag = info
                    FillData()
                    Exit Sub
                End If
            Next
            e.Item.Checked = False
        ElseIf info.Series_ID >= 0 Then
            SeriesRow(info.Series_ID) = -1
            info.Series_ID = -1
            e.Item.Tag = info
            FillData()
        End If
    End Sub

    Private Sub mnuOpen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuOpen.Click
        Using dialog As New OpenFileDialog()
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            Try
                OpenLog(dialog.FileName)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Loads a saved log. Its first line holds the init values, the model first; every further
    ''' non-blank line is one record of DataCount raw words, the alarm words first. The whole file is
    ''' read before anything is replaced, so a bad record throws with its line number and leaves the
    ''' log loaded before.
    ''' </summary>
    Friend Sub OpenLog(ByVal fileName As String)
        Dim lines() As String = IO.File.ReadAllLines(fileName)
        Dim records As New List(Of UShort())
        For n As Integer = 1 To lines.Length - 1
            If lines(n).Trim() = "" Then Continue For
            Dim values() As String = lines(n).Split(","c)
            Dim words(DataCount - 1) As UShort
            Dim valid As Boolean = values.Length = DataCount
            For j As Integer = 0 To DataCount - 1
                If Not valid Then Exit For
                valid = UShort.TryParse(values(j).Trim(), Globalization.NumberStyles.None, Globalization.CultureInfo.InvariantCulture, words(j))
            Next
            If Not valid Then
                Throw New FormatException("Line " & (n + 1) & " is not a record of " & DataCount & " whole numbers from 0 to 65535.")
            End If
            records.Add(words)
        Next

        Dim init() As String = lines(0).Split(","c)
        ReDim InitValue(6)
        For i As Integer = 0 To Math.Min(init.Length, InitValue.Length) - 1
            InitValue(i) = init(i).Trim()
        Next
        ReDim AlarmData(records.Count - 1, HGM7200_JianKongBitData.总数 - 1)
        ReDim DisplayData(records.Count - 1, DataCount - 1)
        For r As Integer = 0 To records.Count - 1
            For j As Integer = 0 To DataCount - 1
                DisplayData(r, j) = records(r)(j)
                If j < HGM7200_JianKongBitData.总数 Then AlarmData(r, j) = records(r)(j)
            Next
        Next
        SetValue()
        AlarmName()
        lvwData.Items.Clear()
        FillData()
    End Sub

    ''' <summary>
    ''' Lists the records of the loaded log: its number from 1, then the quantities of Series0 to
    ''' Series2 under their lvwItem names. The record selected before stays selected.
    ''' </summary>
    Private Sub FillData()
        Dim selected As Integer = If(lvwData.SelectedIndices.Count > 0, lvwData.SelectedIndices(0), -1)
        Dim indexes As New List(Of Integer)
        lvwData.BeginUpdate()
        lvwData.Clear()
        lvwData.Columns.Add("#")
        For series As Integer = 0 To 2
            Dim row As Integer = SeriesRow(series)
            If row >= 0 Then
                lvwData.Columns.Add(lvwItem.Items(row).Text, 120)
                indexes.Add(CType(lvwItem.Items(row).Tag, Item_Info).ArrItem_Index)
            End If
        Next
        If DisplayData IsNot Nothing Then
            For record As Integer = 0 To DisplayData.GetLength(0) - 1
                Dim item As ListViewItem = lvwData.Items.Add(CStr(record + 1))
                For Each index As Integer In indexes
                    item.SubItems.Add(CStr(DisplayData(record, index)))
                Next
            Next
        End If
        If selected >= 0 AndAlso selected < lvwData.Items.Count Then lvwData.Items(selected).Selected = True
        lvwData.EndUpdate()
        FillAlarm()
    End Sub

    Private Sub lvwData_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lvwData.SelectedIndexChanged
        FillAlarm()
    End Sub

    ''' <summary>
    ''' Lists the named alarm and status bits set in the selected record, each with the class of
    ''' its action where ActionType holds one.
    ''' </summary>
    Private Sub FillAlarm()
        lvwAlarm.Items.Clear()
        If lvwData.SelectedIndices.Count = 0 Then Exit Sub
        Dim record As Integer = lvwData.SelectedIndices(0)
        ReDim BitData(HGM7200_JianKongBitData.总数 - 1)
        For k As Integer = 0 To BitData.Length - 1
            BitData(k) = AlarmData(record, k)
        Next
        For k As Integer = 0 To BitData.Length - 1
            For b As Integer = 0 To 15
                Dim code As Integer = k * 16 + b
                If BitDataN(k, b) AndAlso GetActionName(code) IsNot Nothing Then
                    Dim item As ListViewItem = lvwAlarm.Items.Add(GetActionName(code))
                    If code <= ActionType.GetUpperBound(0) Then
                        item.SubItems.Add([Enum].GetName(GetType(Action), CByte(ActionType(code))))
                    End If
                End If
            Next
        Next
    End Sub
End Class
