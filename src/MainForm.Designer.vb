<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    ' The texts that change with the language come from MainForm.resx and its culture files.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuLanguage = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuChinese = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEnglish = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTraditional = New System.Windows.Forms.ToolStripMenuItem()
        Me.lvwItem = New System.Windows.Forms.ListView()
        Me.lvwData = New System.Windows.Forms.ListView()
        Me.lvwAlarm = New System.Windows.Forms.ListView()
        Me.colAlarmName = New System.Windows.Forms.ColumnHeader()
        Me.colAlarmClass = New System.Windows.Forms.ColumnHeader()
        Me.mnuMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuLanguage})
        Me.mnuMain.Name = "mnuMain"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOpen})
        Me.mnuFile.Name = "mnuFile"
        '
        'mnuOpen
        '
        Me.mnuOpen.Name = "mnuOpen"
        '
        'mnuLanguage
        '
        Me.mnuLanguage.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuChinese, Me.mnuEnglish, Me.mnuTraditional})
        Me.mnuLanguage.Name = "mnuLanguage"
        '
        'mnuChinese
        '
        Me.mnuChinese.Name = "mnuChinese"
        Me.mnuChinese.Text = "简体中文"
        '
        'mnuEnglish
        '
        Me.mnuEnglish.Name = "mnuEnglish"
        Me.mnuEnglish.Text = "English"
        '
        'mnuTraditional
        '
        Me.mnuTraditional.Name = "mnuTraditional"
        Me.mnuTraditional.Text = "繁體中文"
        '
        'lvwItem
        '
        Me.lvwItem.CheckBoxes = True
        Me.lvwItem.Dock = System.Windows.Forms.DockStyle.Left
        Me.lvwItem.Name = "lvwItem"
        Me.lvwItem.Size = New System.Drawing.Size(200, 536)
        Me.lvwItem.View = System.Windows.Forms.View.List
        '
        'lvwData
        '
        Me.lvwData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvwData.FullRowSelect = True
        Me.lvwData.HideSelection = False
        Me.lvwData.MultiSelect = False
        Me.lvwData.Name = "lvwData"
        Me.lvwData.View = System.Windows.Forms.View.Details
        '
        'lvwAlarm
        '
        Me.lvwAlarm.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colAlarmName, Me.colAlarmClass})
        Me.lvwAlarm.Dock = System.Windows.Forms.DockStyle.Right
        Me.lvwAlarm.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvwAlarm.Name = "lvwAlarm"
        Me.lvwAlarm.Size = New System.Drawing.Size(300, 536)
        Me.lvwAlarm.View = System.Windows.Forms.View.Details
        '
        'colAlarmName
        '
        Me.colAlarmName.Width = 210
        '
        'colAlarmClass
        '
        Me.colAlarmClass.Width = 70
        '
        'MainForm
        '
        Me.ClientSize = New System.Drawing.Size(920, 560)
        Me.Controls.Add(Me.lvwData)
        Me.Controls.Add(Me.lvwAlarm)
        Me.Controls.Add(Me.lvwItem)
        Me.Controls.Add(Me.mnuMain)
        Me.MainMenuStrip = Me.mnuMain
        Me.Name = "MainForm"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLanguage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuChinese As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEnglish As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTraditional As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lvwItem As System.Windows.Forms.ListView
    Friend WithEvents lvwData As System.Windows.Forms.ListView
    Friend WithEvents lvwAlarm As System.Windows.Forms.ListView
    Friend WithEvents colAlarmName As System.Windows.Forms.ColumnHeader
    Friend WithEvents colAlarmClass As System.Windows.Forms.ColumnHeader
End Class
