''' <summary>
''' 校正: the CompanyJZ coefficients, read by step 5 and written by step 6.
''' </summary>
Public Class Frm_JZ
    '读取时的值；写入时未改的写 &HFFFF（不写）
    Private ReadValues(CompanyJZ.总数 - 1) As UShort

    ''' <summary>
    ''' ReadValues is new with each page, so the grid shows 0 for every row until a read.
    ''' </summary>
    Private Sub Frm_JZ_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        For i = 0 To CompanyJZ.总数 - 1
            DataGridView1.Rows.Add(CType(i, CompanyJZ).ToString(), ReadValues(i))
        Next
    End Sub

    Private Sub BtnRead_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnRead.Click
        ComCmd.ReadJZData = True
        Timer1.Start()
    End Sub

    '步骤 5 在标志清除前一直读，所以每按一次只取一次
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' Step 5 sets JZCSFlag when its data is in JZCSData.
        If Not JZCSFlag Then Exit Sub
        ComCmd.ReadJZData = False
        JZCSFlag = False
        Timer1.Stop()
        ' ReadValues becomes the baseline that BtnWrite_Click compares against.
        JZCSData.CopyTo(ReadValues, 0)
        For i = 0 To CompanyJZ.总数 - 1
            DataGridView1.Rows(i).Cells(1).Value = ReadValues(i)
        Next
    End Sub

    Private Sub BtnWrite_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnWrite.Click
        DataGridView1.EndEdit()
        ReDim JZDataBuf(CompanyJZ.总数 - 1)
        For i = 0 To CompanyJZ.总数 - 1
            Dim Value As UShort = DataGridView1.Rows(i).Cells(1).Value
            ' For example, a cell still equal to what was read becomes &HFFFF, so that coefficient
            ' is not written.
            JZDataBuf(i) = If(Value = ReadValues(i), &HFFFF, Value)
        Next
        ' A non-zero start address queues step 6.
        ComCmd.WriteJZData = Addr_CompanyJZ
    End Sub

End Class
