<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Timers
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Panel1 = New System.Windows.Forms.Panel
        GroupBox1 = New System.Windows.Forms.GroupBox
        GroupBox2 = New System.Windows.Forms.GroupBox
        EditConfig_7 = New EditConfig_
        EditConfig_6 = New EditConfig_
        EditConfig_5 = New EditConfig_
        EditConfig_4 = New EditConfig_
        EditConfig_3 = New EditConfig_
        EditConfig_2 = New EditConfig_
        EditConfig_1 = New EditConfig_
        EditConfig_12 = New EditConfig_
        EditConfig_11 = New EditConfig_
        EditConfig_10 = New EditConfig_
        EditConfig_9 = New EditConfig_
        EditConfig_8 = New EditConfig_
        Panel1.SuspendLayout()
        GroupBox1.SuspendLayout()
        GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Panel1.Controls.Add(GroupBox1)
        Panel1.Controls.Add(GroupBox2)
        Panel1.Location = New System.Drawing.Point(19, 9)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(767, 579)
        Panel1.TabIndex = 0
        '
        'GroupBox1
        '
        GroupBox1.Controls.Add(EditConfig_7)
        GroupBox1.Controls.Add(EditConfig_6)
        GroupBox1.Controls.Add(EditConfig_5)
        GroupBox1.Controls.Add(EditConfig_4)
        GroupBox1.Controls.Add(EditConfig_3)
        GroupBox1.Controls.Add(EditConfig_2)
        GroupBox1.Controls.Add(EditConfig_1)
        GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        GroupBox1.ForeColor = System.Drawing.Color.Blue
        GroupBox1.Location = New System.Drawing.Point(19, 18)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(729, 270)
        GroupBox1.TabIndex = 89
        GroupBox1.TabStop = False
        GroupBox1.Text = "开机定时器"
        '
        'GroupBox2
        '
        GroupBox2.Controls.Add(EditConfig_12)
        GroupBox2.Controls.Add(EditConfig_11)
        GroupBox2.Controls.Add(EditConfig_10)
        GroupBox2.Controls.Add(EditConfig_9)
        GroupBox2.Controls.Add(EditConfig_8)
        GroupBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        GroupBox2.ForeColor = System.Drawing.Color.Blue
        GroupBox2.Location = New System.Drawing.Point(19, 315)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New System.Drawing.Size(729, 219)
        GroupBox2.TabIndex = 90
        GroupBox2.TabStop = False
        GroupBox2.Text = "停机定时器"
        '
        'EditConfig_7
        '
        EditConfig_7.CName = "高速暖机时间"
        EditConfig_7.CNTScale = 1
        EditConfig_7.CNumIncrement = 1.0R
        EditConfig_7.CNumMax = 3600.0R
        EditConfig_7.CNumMin = 3.0R
        EditConfig_7.CNumPoint = 0.0R
        EditConfig_7.CNumRightMove = -10
        EditConfig_7.CRange = "(3-3600)s"
        EditConfig_7.CRangeRightMove = 10
        EditConfig_7.CTrackMax = 3600.0R
        EditConfig_7.CTrackMin = 3.0R
        EditConfig_7.CUnit = "s"
        EditConfig_7.CValue = CType(13, Long)
        EditConfig_7.CView = "CView"
        EditConfig_7.CViewStyle = EditConfig_.CVType.显示时间
        EditConfig_7.Font = New System.Drawing.Font("宋体", 9.0!)
        EditConfig_7.Location = New System.Drawing.Point(27, 206)
        EditConfig_7.Margin = New System.Windows.Forms.Padding(0)
        EditConfig_7.Name = "EditConfig_7"
        EditConfig_7.Size = New System.Drawing.Size(675, 29)
        EditConfig_7.TabIndex = 98
        '
        'EditConfig_6
        '
        EditConfig_6.CName = "开机怠速时间"
        EditConfig_6.CNTScale = 1
        EditConfig_6.CNumIncrement = 1.0R
        EditConfig_6.CNumMax = 3600.0R
        EditConfig_6.CNumMin = 0.0R
        EditConfig_6.CNumPoint = 0.0R
        EditConfig_6.CNumRightMove = -10
        EditConfig_6.CRange = "(0-3600)s"
        EditConfig_6.CRangeRightMove = 10
        EditConfig_6.CTrackMax = 3600.0R
        EditConfig_6.CTrackMin = 0.0R
        EditConfig_6.CUnit = "s"
        EditConfig_6.CValue = CType(0, Long)
        EditConfig_6.CView = "CView"
        EditConfig_6.CViewStyle = EditConfig_.CVType.显示时间
        EditConfig_6.Font = New System.Drawing.Font("宋体", 9.0!)
        EditConfig_6.Location = New System.Drawing.Point(27, 177)
        EditConfig_6.Margin = New System.Windows.Forms.Padding(0)
        EditConfig_6.Name = "EditConfig_6"
        EditConfig_6.Size = New System.Drawing.Size(675, 29)
        EditConfig_6.TabIndex = 97
        '
        'EditConfig_5
        '
        EditConfig_5.CName = "安全运行时间"
        EditConfig_5.CNTScale = 1
        EditConfig_5.CNumIncrement = 1.0R
        EditConfig_5.CNumMax = 60.0R
        EditConfig_5.CNumMin = 1.0R
        EditConfig_5.CNumPoint = 0.0R
        EditConfig_5.CNumRightMove = -10
        EditConfig_5.CRange = "(1-60)s"
        EditConfig_5.CRangeRightMove = 10
        EditConfig_5.CTrackMax = 60.0R
        EditConfig_5.CTrackMin = 1.0R
        EditConfig_5.CUnit = "s"
        EditConfig_5.CValue = CType(10, Long)
        EditConfig_5.CView = "CView"
        EditConfig_5.CViewStyle = EditConfig_.CVType.显示时间
        EditConfig_5.Font = New System.Drawing.Font("宋体", 9.0!)
        EditConfig_5.Location = New System.Drawing.Point(27, 148)
        EditConfig_5.Margin = New System.Windows.Forms.Padding(0)
        EditConfig_5.Name = "EditConfig_5"
        EditConfig_5.Size = New System.Drawing.Size(675, 29)
        EditConfig_5.TabIndex = 96
        '
        'EditConfig_4
        '
        EditConfig_4.CName = "起动间隔时间"
        EditConfig_4.CNTScale = 1
        EditConfig_4.CNumIncrement = 1.0R
        EditConfig_4.CNumMax = 60.0R
        EditConfig_4.CNumMin = 3.0R
        EditConfig_4.CNumPoint = 0.0R
        EditConfig_4.CNumRightMove = -10
        EditConfig_4.CRange = "(3-60)s"
        EditConfig_4.CRangeRightMove = 10
        EditConfig_4.CTrackMax = 60.0R
        EditConfig_4.CTrackMin = 3.0R
        EditConfig_4.CUnit = "s"
        EditConfig_4.CValue = CType(10, Long)
        EditConfig_4.CView = "CView"
        EditConfig_4.CViewStyle = EditConfig_.CVType.显示时间
        EditConfig_4.Font = New System.Drawing.Font("宋体", 9.0!)
        EditConfig_4.Location = New System.Drawing.Point(27, 119)
        EditConfig_4.Margin = New System.Windows.Forms.Padding(0)
        EditConfig_4.Name = "EditConfig_4"
        EditConfig_4.Size = New System.Drawing.Size(675, 29)
        EditConfig_4.TabIndex = 95
        '
        'EditConfig_3
        '
        EditConfig_3.CName = "起动时间"
        EditConfig_3.CNTScale = 1
        EditConfig_3.CNumIncrement = 1.0R
        EditConfig_3.CNumMax = 60.0R
        EditConfig_3.CNumMin = 3.0R
        EditConfig_3.CNumPoint = 0.0R
        EditConfig_3.CNumRightMove = -10
        EditConfig_3.CRange = "(3-60)s"
        EditConfig_3.CRangeRightMove = 10
        EditConfig_3.CTrackMax = 60.0R
        EditConfig_3.CTrackMin = 3.0R
        EditConfig_3.CUnit = "s"
        EditConfig_3.CValue = CType(8, Long)
        EditConfig_3.CView = "CView"
        EditConfig_3.CViewStyle = EditConfig_.CVType.显示时间
        EditConfig_3.Font = New System.Drawing.Font("宋体", 9.0!)
        EditConfig_3.Location = New System.Drawing.Point(27, 90)
        EditConfig_3.Margin = New System.Windows.Forms.Padding(0)
        EditConfig_3.Name = "EditConfig_3"
        EditConfig_3.Size = New System.Drawing.Size(675, 29)
        EditConfig_3.TabIndex = 94
        '
        'EditConfig_2
        '
        EditConfig_2.CName = "预热时间"
        EditConfig_2.CNTScale = 1
        EditConfig_2.CNumIncrement = 1.0R
        EditConfig_2.CNumMax = 300.0R
        EditConfig_2.CNumMin = 0.0R
        EditConfig_2.CNumPoint = 0.0R
        EditConfig_2.CNumRightMove = -10
        EditConfig_2.CRange = "(0-300)s"
        EditConfig_2.CRangeRightMove = 10
        EditConfig_2.CTrackMax = 300.0R
        EditConfig_2.CTrackMin = 0.0R
        EditConfig_2.CUnit = "s"
        EditConfig_2.CValue = CType(0, Long)
        EditConfig_2.CView = "CView"
        EditConfig_2.CViewStyle = EditConfig_.CVType.显示时间
        EditConfig_2.Font = New System.Drawing.Font("宋体", 9.0!)
        EditConfig_2.Location = New System.Drawing.Point(27, 61)
        EditConfig_2.Margin = New System.Windows.Forms.Padding(0)
        EditConfig_2.Name = "EditConfig_2"
        EditConfig_2.Size = New System.Drawing.Size(675, 29)
        EditConfig_2.TabIndex = 93
        '
        'EditConfig_1
        '
        EditConfig_1.CName = "开机延时"
        EditConfig_1.CNTScale = 10
        EditConfig_1.CNumIncrement = 0.1R
        EditConfig_1.CNumMax = 360.0R
        EditConfig_1.CNumMin = 0.0R
        EditConfig_1.CNumPoint = 1.0R
        EditConfig_1.CNumRightMove = -10
        EditConfig_1.CRange = "(0-360.0)min"
        EditConfig_1.CRangeRightMove = 10
        EditConfig_1.CTrackMax = 3600.0R
        EditConfig_1.CTrackMin = 0.0R
        EditConfig_1.CUnit = "min"
        EditConfig_1.CValue = CType(1, Long)
        EditConfig_1.CView = "CView"
        EditConfig_1.CViewStyle = EditConfig_.CVType.正常显示
        EditConfig_1.Font = New System.Drawing.Font("宋体", 9.0!)
        EditConfig_1.Location = New System.Drawing.Point(27, 32)
        EditConfig_1.Margin = New System.Windows.Forms.Padding(0)
        EditConfig_1.Name = "EditConfig_1"
        EditConfig_1.Size = New System.Drawing.Size(675, 29)
        EditConfig_1.TabIndex = 92
        '
        'EditConfig_12
        '
        EditConfig_12.CName = "等待停稳时间"
        EditConfig_12.CNTScale = 1
        EditConfig_12.CNumIncrement = 1.0R
        EditConfig_12.CNumMax = 120.0R
        EditConfig_12.CNumMin = 0.0R
        EditConfig_12.CNumPoint = 0.0R
        EditConfig_12.CNumRightMove = -10
        EditConfig_12.CRange = "(0-120)s"
        EditConfig_12.CRangeRightMove = 10
        EditConfig_12.CTrackMax = 120.0R
        EditConfig_12.CTrackMin = 0.0R
        EditConfig_12.CUnit = "s"
        EditConfig_12.CValue = CType(0, Long)
        EditConfig_12.CView = "CView"
        EditConfig_12.CViewStyle = EditConfig_.CVType.显示时间
        EditConfig_12.Font = New System.Drawing.Font("宋体", 9.0!)
        EditConfig_12.Location = New System.Drawing.Point(27, 160)
        EditConfig_12.Margin = New System.Windows.Forms.Padding(0)
        EditConfig_12.Name = "EditConfig_12"
        EditConfig_12.Size = New System.Drawing.Size(675, 29)
        EditConfig_12.TabIndex = 103
        '
        'EditConfig_11
        '
        EditConfig_11.CName = "得电停机时间"
        EditConfig_11.CNTScale = 1
        EditConfig_11.CNumIncrement = 1.0R
        EditConfig_11.CNumMax = 120.0R
        EditConfig_11.CNumMin = 0.0R
        EditConfig_11.CNumPoint = 0.0R
        EditConfig_11.CNumRightMove = -10
        EditConfig_11.CRange = "(0-120)s"
        EditConfig_11.CRangeRightMove = 10
        EditConfig_11.CTrackMax = 120.0R
        EditConfig_11.CTrackMin = 0.0R
        EditConfig_11.CUnit = "s"
        EditConfig_11.CValue = CType(20, Long)
        EditConfig_11.CView = "CView"
        EditConfig_11.CViewStyle = EditConfig_.CVType.显示时间
        EditConfig_11.Font = New System.Drawing.Font("宋体", 9.0!)
        EditConfig_11.Location = New System.Drawing.Point(27, 131)
        EditConfig_11.Margin = New System.Windows.Forms.Padding(0)
        EditConfig_11.Name = "EditConfig_11"
        EditConfig_11.Size = New System.Drawing.Size(675, 29)
        EditConfig_11.TabIndex = 102
        '
        'EditConfig_10
        '
        EditConfig_10.CName = "停机怠速时间"
        EditConfig_10.CNTScale = 1
        EditConfig_10.CNumIncrement = 1.0R
        EditConfig_10.CNumMax = 3600.0R
        EditConfig_10.CNumMin = 0.0R
        EditConfig_10.CNumPoint = 0.0R
        EditConfig_10.CNumRightMove = -10
        EditConfig_10.CRange = "(0-3600)s"
        EditConfig_10.CRangeRightMove = 10
        EditConfig_10.CTrackMax = 3600.0R
        EditConfig_10.CTrackMin = 0.0R
        EditConfig_10.CUnit = "s"
        EditConfig_10.CValue = CType(0, Long)
        EditConfig_10.CView = "CView"
        EditConfig_10.CViewStyle = EditConfig_.CVType.显示时间
        EditConfig_10.Font = New System.Drawing.Font("宋体", 9.0!)
        EditConfig_10.Location = New System.Drawing.Point(27, 102)
        EditConfig_10.Margin = New System.Windows.Forms.Padding(0)
        EditConfig_10.Name = "EditConfig_10"
        EditConfig_10.Size = New System.Drawing.Size(675, 29)
        EditConfig_10.TabIndex = 101
        '
        'EditConfig_9
        '
        EditConfig_9.CName = "高速散热时间"
        EditConfig_9.CNTScale = 1
        EditConfig_9.CNumIncrement = 1.0R
        EditConfig_9.CNumMax = 3600.0R
        EditConfig_9.CNumMin = 3.0R
        EditConfig_9.CNumPoint = 0.0R
        EditConfig_9.CNumRightMove = -10
        EditConfig_9.CRange = "(3-3600)s"
        EditConfig_9.CRangeRightMove = 10
        EditConfig_9.CTrackMax = 3600.0R
        EditConfig_9.CTrackMin = 3.0R
        EditConfig_9.CUnit = "s"
        EditConfig_9.CValue = CType(10, Long)
        EditConfig_9.CView = "CView"
        EditConfig_9.CViewStyle = EditConfig_.CVType.显示时间
        EditConfig_9.Font = New System.Drawing.Font("宋体", 9.0!)
        EditConfig_9.Location = New System.Drawing.Point(27, 73)
        EditConfig_9.Margin = New System.Windows.Forms.Padding(0)
        EditConfig_9.Name = "EditConfig_9"
        EditConfig_9.Size = New System.Drawing.Size(675, 29)
        EditConfig_9.TabIndex = 100
        '
        'EditConfig_8
        '
        EditConfig_8.CName = "停机延时"
        EditConfig_8.CNTScale = 1
        EditConfig_8.CNumIncrement = 1.0R
        EditConfig_8.CNumMax = 3600.0R
        EditConfig_8.CNumMin = 0.0R
        EditConfig_8.CNumPoint = 0.0R
        EditConfig_8.CNumRightMove = -10
        EditConfig_8.CRange = "(0-3600)s"
        EditConfig_8.CRangeRightMove = 10
        EditConfig_8.CTrackMax = 3600.0R
        EditConfig_8.CTrackMin = 0.0R
        EditConfig_8.CUnit = "s"
        EditConfig_8.CValue = CType(1, Long)
        EditConfig_8.CView = "CView"
        EditConfig_8.CViewStyle = EditConfig_.CVType.显示时间
        EditConfig_8.Font = New System.Drawing.Font("宋体", 9.0!)
        EditConfig_8.Location = New System.Drawing.Point(27, 44)
        EditConfig_8.Margin = New System.Windows.Forms.Padding(0)
        EditConfig_8.Name = "EditConfig_8"
        EditConfig_8.Size = New System.Drawing.Size(675, 29)
        EditConfig_8.TabIndex = 99
        '
        'Frm_Timers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(803, 650)
        Me.Controls.Add(Panel1)
        Me.Name = "Frm_Timers"
        Me.Text = "Frm_Delay"
        Panel1.ResumeLayout(False)
        GroupBox1.ResumeLayout(False)
        GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents EditConfig_3 As EditConfig_
    Friend WithEvents EditConfig_2 As EditConfig_
    Friend WithEvents EditConfig_1 As EditConfig_
    Friend WithEvents EditConfig_7 As EditConfig_
    Friend WithEvents EditConfig_6 As EditConfig_
    Friend WithEvents EditConfig_5 As EditConfig_
    Friend WithEvents EditConfig_4 As EditConfig_
    Friend WithEvents EditConfig_12 As MGC100.EditConfig_
    Friend WithEvents EditConfig_11 As MGC100.EditConfig_
    Friend WithEvents EditConfig_10 As MGC100.EditConfig_
    Friend WithEvents EditConfig_9 As MGC100.EditConfig_
    Friend WithEvents EditConfig_8 As MGC100.EditConfig_
End Class
