<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditConfig_
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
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
        Me.LabelName = New System.Windows.Forms.Label()
        Me.NumValue = New System.Windows.Forms.NumericUpDown()
        Me.LabelUnit = New System.Windows.Forms.Label()
        Me.TrackValue = New System.Windows.Forms.TrackBar()
        Me.LabelRange = New System.Windows.Forms.Label()
        Me.LabelView = New System.Windows.Forms.Label()
        CType(Me.NumValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelName
        '
        Me.LabelName.Location = New System.Drawing.Point(0, 7)
        Me.LabelName.Name = "LabelName"
        Me.LabelName.Size = New System.Drawing.Size(150, 16)
        Me.LabelName.TabIndex = 0
        '
        'NumValue
        '
        Me.NumValue.Location = New System.Drawing.Point(160, 3)
        Me.NumValue.Name = "NumValue"
        Me.NumValue.Size = New System.Drawing.Size(80, 21)
        Me.NumValue.TabIndex = 1
        '
        'LabelUnit
        '
        Me.LabelUnit.Location = New System.Drawing.Point(242, 7)
        Me.LabelUnit.Name = "LabelUnit"
        Me.LabelUnit.Size = New System.Drawing.Size(30, 16)
        Me.LabelUnit.TabIndex = 2
        '
        'TrackValue
        '
        Me.TrackValue.AutoSize = False
        Me.TrackValue.Location = New System.Drawing.Point(275, 2)
        Me.TrackValue.Maximum = 65535
        Me.TrackValue.Name = "TrackValue"
        Me.TrackValue.Size = New System.Drawing.Size(250, 25)
        Me.TrackValue.TabIndex = 3
        Me.TrackValue.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'LabelRange
        '
        Me.LabelRange.Location = New System.Drawing.Point(530, 7)
        Me.LabelRange.Name = "LabelRange"
        Me.LabelRange.Size = New System.Drawing.Size(80, 16)
        Me.LabelRange.TabIndex = 4
        '
        'LabelView
        '
        Me.LabelView.Location = New System.Drawing.Point(622, 7)
        Me.LabelView.Name = "LabelView"
        Me.LabelView.Size = New System.Drawing.Size(53, 16)
        Me.LabelView.TabIndex = 5
        '
        'EditConfig_
        '
        Me.Controls.Add(Me.LabelName)
        Me.Controls.Add(Me.NumValue)
        Me.Controls.Add(Me.LabelUnit)
        Me.Controls.Add(Me.TrackValue)
        Me.Controls.Add(Me.LabelRange)
        Me.Controls.Add(Me.LabelView)
        Me.Name = "EditConfig_"
        Me.Size = New System.Drawing.Size(675, 29)
        CType(Me.NumValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelName As System.Windows.Forms.Label
    Friend WithEvents NumValue As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelUnit As System.Windows.Forms.Label
    Friend WithEvents TrackValue As System.Windows.Forms.TrackBar
    Friend WithEvents LabelRange As System.Windows.Forms.Label
    Friend WithEvents LabelView As System.Windows.Forms.Label
End Class
