<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuPages = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuGen = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimers = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuEngine = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuWatch = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuJZ = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuEventLog = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuRead = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuWrite = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuLanguage = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuChinese = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuEnglish = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelTop = New System.Windows.Forms.Panel()
        Me.LabelPort = New System.Windows.Forms.Label()
        Me.CmbPort = New System.Windows.Forms.ComboBox()
        Me.LabelBaud = New System.Windows.Forms.Label()
        Me.CmbBaud = New System.Windows.Forms.ComboBox()
        Me.BtnConnect = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.PanelPage = New System.Windows.Forms.Panel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.StateToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.MenuStrip1.SuspendLayout()
        Me.PanelTop.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuPages, Me.MenuRead, Me.MenuWrite, Me.MenuLanguage})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'MenuPages
        '
        Me.MenuPages.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuGen, Me.MenuTimers, Me.MenuEngine, Me.MenuWatch, Me.MenuJZ, Me.MenuEventLog})
        Me.MenuPages.Name = "MenuPages"
        resources.ApplyResources(Me.MenuPages, "MenuPages")
        '
        'MenuGen
        '
        Me.MenuGen.Name = "MenuGen"
        resources.ApplyResources(Me.MenuGen, "MenuGen")
        '
        'MenuTimers
        '
        Me.MenuTimers.Name = "MenuTimers"
        resources.ApplyResources(Me.MenuTimers, "MenuTimers")
        '
        'MenuEngine
        '
        Me.MenuEngine.Name = "MenuEngine"
        resources.ApplyResources(Me.MenuEngine, "MenuEngine")
        '
        'MenuWatch
        '
        Me.MenuWatch.Name = "MenuWatch"
        resources.ApplyResources(Me.MenuWatch, "MenuWatch")
        '
        'MenuJZ
        '
        Me.MenuJZ.Name = "MenuJZ"
        resources.ApplyResources(Me.MenuJZ, "MenuJZ")
        '
        'MenuEventLog
        '
        Me.MenuEventLog.Name = "MenuEventLog"
        resources.ApplyResources(Me.MenuEventLog, "MenuEventLog")
        '
        'MenuRead
        '
        Me.MenuRead.Name = "MenuRead"
        resources.ApplyResources(Me.MenuRead, "MenuRead")
        '
        'MenuWrite
        '
        Me.MenuWrite.Name = "MenuWrite"
        resources.ApplyResources(Me.MenuWrite, "MenuWrite")
        '
        'MenuLanguage
        '
        Me.MenuLanguage.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuChinese, Me.MenuEnglish})
        Me.MenuLanguage.Name = "MenuLanguage"
        resources.ApplyResources(Me.MenuLanguage, "MenuLanguage")
        '
        'MenuChinese
        '
        Me.MenuChinese.Name = "MenuChinese"
        resources.ApplyResources(Me.MenuChinese, "MenuChinese")
        '
        'MenuEnglish
        '
        Me.MenuEnglish.Name = "MenuEnglish"
        resources.ApplyResources(Me.MenuEnglish, "MenuEnglish")
        '
        'PanelTop
        '
        Me.PanelTop.Controls.Add(Me.LabelPort)
        Me.PanelTop.Controls.Add(Me.CmbPort)
        Me.PanelTop.Controls.Add(Me.LabelBaud)
        Me.PanelTop.Controls.Add(Me.CmbBaud)
        Me.PanelTop.Controls.Add(Me.BtnConnect)
        Me.PanelTop.Controls.Add(Me.Label2)
        Me.PanelTop.Controls.Add(Me.BtnCancel)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(800, 32)
        '
        'LabelPort
        '
        Me.LabelPort.Location = New System.Drawing.Point(8, 9)
        Me.LabelPort.Name = "LabelPort"
        Me.LabelPort.Size = New System.Drawing.Size(40, 16)
        resources.ApplyResources(Me.LabelPort, "LabelPort")
        '
        'CmbPort
        '
        Me.CmbPort.Location = New System.Drawing.Point(50, 5)
        Me.CmbPort.Name = "CmbPort"
        Me.CmbPort.Size = New System.Drawing.Size(130, 20)
        Me.CmbPort.TabIndex = 0
        '
        'LabelBaud
        '
        Me.LabelBaud.Location = New System.Drawing.Point(190, 9)
        Me.LabelBaud.Name = "LabelBaud"
        Me.LabelBaud.Size = New System.Drawing.Size(60, 16)
        resources.ApplyResources(Me.LabelBaud, "LabelBaud")
        '
        'CmbBaud
        '
        Me.CmbBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBaud.Location = New System.Drawing.Point(252, 5)
        Me.CmbBaud.Name = "CmbBaud"
        Me.CmbBaud.Size = New System.Drawing.Size(80, 20)
        Me.CmbBaud.TabIndex = 1
        '
        'BtnConnect
        '
        Me.BtnConnect.Location = New System.Drawing.Point(342, 4)
        Me.BtnConnect.Name = "BtnConnect"
        Me.BtnConnect.Size = New System.Drawing.Size(75, 23)
        Me.BtnConnect.TabIndex = 2
        resources.ApplyResources(Me.BtnConnect, "BtnConnect")
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(430, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 18)
        Me.Label2.Text = "---"
        '
        'BtnCancel
        '
        Me.BtnCancel.Location = New System.Drawing.Point(590, 4)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(75, 23)
        Me.BtnCancel.TabIndex = 3
        Me.BtnCancel.Visible = False
        resources.ApplyResources(Me.BtnCancel, "BtnCancel")
        '
        'PanelPage
        '
        Me.PanelPage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelPage.Name = "PanelPage"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StateToolStripProgressBar})
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'StateToolStripProgressBar
        '
        Me.StateToolStripProgressBar.Name = "StateToolStripProgressBar"
        Me.StateToolStripProgressBar.Size = New System.Drawing.Size(300, 16)
        Me.StateToolStripProgressBar.Visible = False
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 730)
        Me.Controls.Add(Me.PanelPage)
        Me.Controls.Add(Me.PanelTop)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FrmMain"
        resources.ApplyResources(Me, "$this")
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.PanelTop.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuPages As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuGen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEngine As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuWatch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuJZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEventLog As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRead As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuWrite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuLanguage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuChinese As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEnglish As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents LabelPort As System.Windows.Forms.Label
    Friend WithEvents CmbPort As System.Windows.Forms.ComboBox
    Friend WithEvents LabelBaud As System.Windows.Forms.Label
    Friend WithEvents CmbBaud As System.Windows.Forms.ComboBox
    Friend WithEvents BtnConnect As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents PanelPage As System.Windows.Forms.Panel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents StateToolStripProgressBar As System.Windows.Forms.ToolStripProgressBar
End Class
