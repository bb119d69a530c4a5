''' <summary>
''' The organisation chart: one box per slot (A1, B1, C1-C5 ... F1-F5, the slots of
''' Preview_Organization). A slot shows the employee whose Em_Organiz is the slot id and the
''' position name stored under that id in TB_Em_Organiz_Division. Clicking the photo or name picks
''' the employee through frm_em_select; clicking the position edits it in
''' frm_Organiz_Lbl_divisio_name. Both call Get_data afterwards.
''' </summary>
Public Class frm_Organization
    ''' <summary>
    ''' The slot ids, one array per chart row from top to bottom, with at most five per row. Each id
    ''' is matched against Em_Organiz, the Lbl_id of TB_Em_Organiz_Division and the report item
    ''' names in Btn_Print_Click.
    ''' </summary>
    Private ReadOnly Slot_Rows As String()() = {
        New String() {"A1"}, New String() {"B1"},
        New String() {"C1", "C2", "C3", "C4", "C5"}, New String() {"D1", "D2", "D3", "D4", "D5"},
        New String() {"E1", "E2", "E3", "E4", "E5"}, New String() {"F1", "F2", "F3", "F4", "F5"}}
    ''' <summary>
    ''' These three maps are keyed by the same slot id and filled together in Make_Slots. The code
    ''' walks the keys of Slot_Pic and indexes the other two maps with each key.
    ''' </summary>
    Private ReadOnly Slot_Pic As New Dictionary(Of String, PictureBox)
    Private ReadOnly Slot_Name As New Dictionary(Of String, Label)
    Private ReadOnly Slot_Position As New Dictionary(Of String, Label)

    Private Sub frm_Organization_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' The count check keeps a second Load on the same instance from adding a duplicate set of
        ' controls.
        If Slot_Pic.Count = 0 Then Make_Slots()
        Get_data()
    End Sub

    Private Sub Make_Slots()
        Const W As Integer = 150, H As Integer = 130
        For r As Integer = 0 To Slot_Rows.Length - 1
            Dim ids = Slot_Rows(r)
            ' Rows shorter than five are centred by shifting them half a box per missing slot: a
            ' one-slot row starts at (5-1)*150\2+10 = 310, and a full row starts at 10.
            Dim left0 As Integer = (5 - ids.Length) * W \ 2 + 10
            For c As Integer = 0 To ids.Length - 1
                Dim id = ids(c)
                ' Boxes are 150 wide and rows 130 high. The 80-pixel photo is inset 35, with the
                ' name at y+82 and the position at y+100.
                Dim x = left0 + c * W, y = 10 + r * H
                Dim pic As New PictureBox With {.Name = "Pic_" & id, .Location = New Point(x + 35, y), .Size = New Size(80, 80),
                    .SizeMode = PictureBoxSizeMode.Zoom, .BorderStyle = BorderStyle.FixedSingle, .Cursor = Cursors.Hand, .Tag = id}
                Dim nm As New Label With {.Name = "Txt_" & id, .Location = New Point(x, y + 82), .Size = New Size(W - 4, 18), .Text = "-",
                    .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font("Tahoma", 9.0!), .Cursor = Cursors.Hand, .Tag = id}
                Dim ps As New Label With {.Name = "Lbl_" & id, .Location = New Point(x, y + 100), .Size = New Size(W - 4, 18), .Text = "-",
                    .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font("Tahoma", 9.0!, FontStyle.Bold), .ForeColor = Color.Navy, .Cursor = Cursors.Hand, .Tag = id}
                AddHandler pic.Click, AddressOf Slot_Employee_Click
                AddHandler nm.Click, AddressOf Slot_Employee_Click
                AddHandler ps.Click, AddressOf Slot_Position_Click
                Panel_Chart.Controls.AddRange(New Control() {pic, nm, ps})
                Slot_Pic(id) = pic : Slot_Name(id) = nm : Slot_Position(id) = ps
            Next
        Next
    End Sub

    ''' <summary>Fills every slot from TB_Em_Organiz_Division and TB_Emproyee; empty slots show "-".</summary>
    Friend Sub Get_data()
        If Slot_Pic.Count = 0 Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        ' Every slot is reset to "-" before filling, so a slot whose employee or position was
        ' removed shows empty instead of keeping stale text.
        For Each id In Slot_Pic.Keys
            Slot_Pic(id).Image = Nothing
            Slot_Name(id).Text = "-"
            Slot_Position(id).Text = "-"
        Next
        Try
            M_cd.Sql = "select Lbl_id, Lbl_Name from TB_Em_Organiz_Division"
            For Each row As DataRow In M_cd.cmd_excuteTeDataTable().Rows
                Dim id = row("Lbl_id").ToString
                ' Ids that are not chart slots are ignored.
                If Slot_Position.ContainsKey(id) Then Slot_Position(id).Text = row("Lbl_Name").ToString
            Next
            ' The LEFT JOIN keeps employees who have no photo row. If several employees share a
            ' slot, the last row read wins.
            M_cd.Sql = "select em.Em_ID, em.Em_name, em.Em_Organiz, pic.Em_Pic from TB_Emproyee em LEFT JOIN TB_Emproyee_pic pic ON em.Em_ID = pic.Em_ID where em.Em_Organiz <> ''"
            For Each row As DataRow In M_cd.cmd_excuteTeDataTable().Rows
                Dim id = row("Em_Organiz").ToString
                If Not Slot_Name.ContainsKey(id) Then Continue For
                Slot_Name(id).Text = row("Em_name").ToString
                If Not IsDBNull(row("Em_Pic")) Then
                    Slot_Pic(id).Image = Image.FromStream(New IO.MemoryStream(CType(row("Em_Pic"), Byte())))
                End If
            Next
        Catch ex As Exception
            M_cd.msg_confirm("เรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Slot_Employee_Click(sender As Object, e As EventArgs)
        With frm_em_select
            .Text = "เลือกรายชื่อเพื่อบันทึกไปยังแผนผังองค์กร"
            ' The slot id travels to frm_em_select through its label.
            .lbl_Name_Click.Text = sender.Tag.ToString
            .ShowDialog()
        End With
    End Sub

    Private Sub Slot_Position_Click(sender As Object, e As EventArgs)
        Dim id = sender.Tag.ToString
        With frm_Organiz_Lbl_divisio_name
            .Lbl_id.Text = id
            ' The "-" placeholder becomes an empty box, so editing starts blank for an unnamed
            ' slot.
            .Txt_Name.Text = If(Slot_Position(id).Text = "-", "", Slot_Position(id).Text)
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Refresh_Click(sender As Object, e As EventArgs) Handles Btn_Refresh.Click
        Get_data()
    End Sub

    ''' <summary>Prints the chart on Preview_Organization, slot by slot, with the shop's header.</summary>
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Cursor.Current = Cursors.WaitCursor
        Dim rpt As New Preview_Organization()
        M_cd.Sql = "select * from tb_Shop"
        Dim dt_shop As DataTable = M_cd.cmd_excuteTeDataTable()
        If dt_shop.Rows.Count > 0 Then
            rpt.txt_shop_name.Value = dt_shop.Rows(0)("Shop_Name").ToString
            rpt.txt_shop_add.Value = dt_shop.Rows(0)("Shop_Address").ToString & " " & dt_shop.Rows(0)("Shop_Address2").ToString & " " & dt_shop.Rows(0)("Shop_Phone").ToString
            ' A missing or unreadable shop picture leaves the report logo empty instead of
            ' stopping the print.
            Try
                rpt.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(CType(dt_shop.Rows(0)("Pic"), Byte())))
            Catch ex As Exception
            End Try
        End If
        For Each id In Slot_Pic.Keys
            ' The report items are found by the same names as the form controls, Txt_ and Lbl_
            ' plus the id, while the picture item carries the bare id. Indexing (0) requires every
            ' slot to exist in the report.
            CType(rpt.Items.Find("Txt_" & id, True)(0), Telerik.Reporting.TextBox).Value = Slot_Name(id).Text
            CType(rpt.Items.Find("Lbl_" & id, True)(0), Telerik.Reporting.TextBox).Value = Slot_Position(id).Text
            CType(rpt.Items.Find(id, True)(0), Telerik.Reporting.PictureBox).Value = Slot_Pic(id).Image
        Next
        With frm_Repot_Print_Preview
            .ReportViewer_PrintPreview.ReportSource = rpt
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub
End Class
