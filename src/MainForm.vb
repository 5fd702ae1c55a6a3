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
                    Exit Sub
                End If
            Next
            e.Item.Checked = False
        ElseIf info.Series_ID >= 0 Then
            SeriesRow(info.Series_ID) = -1
            info.Series_ID = -1
            e.Item.Tag = info
        End If
    End Sub
End Class
