' Form for keeping a table of loan templates (net amount, payment type, cycle type and count,
' amount per day, rate type and rate, baht per day): it lists rows from TB_Gumoney_IF in a grid,
' inserts new ones from the input controls, and deletes the clicked row. Clicking a grid row
' copies its cells into the form-level fields and the input controls. Choosing a row with the
' button or a double-click pushes those fields into Frm_Gu_Ad and closes this form. Every query
' goes through the shared Sql variable, which is set just before each helper call that reads it.
Imports System.Data.SqlClient
Public Class Frm_Gu_IF_Dok
    ''' <summary>
    ''' RowID, PriceM and A through G hold the display text of the last clicked row, cells 0 and 3
    ''' to 10. Delete and select both read them.
    ''' </summary>
    Dim RowID As String
    Dim PriceM As String
    Dim A As String
    Dim B As String
    Dim C As String
    Dim D As String
    Dim E1 As String
    Dim F As String
    Dim G As String
    Private Sub Frm_Gu_IF_Dok_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' Each helper call reads Sql as it stands, so each query must be assigned right before the
        ' call that fills its combo. The three combos are filled with distinct values already
        ' stored in TB_Gumoney.
        Sql = "select Distinct GF_DokPersen from TB_Gumoney ORDER BY GF_DokPersen ASC"
        cmd_excuteComboBoxAndListBox(Combo_Dok_Persen)

        Sql = "select Distinct GF_Cycle from TB_Gumoney ORDER BY GF_Cycle ASC"
        cmd_excuteComboBoxAndListBox(ComboBox2_Cycle)

        Sql = "select Distinct GF_Amount_Day from TB_Gumoney ORDER BY GF_Amount_Day ASC"
        cmd_excuteComboBoxAndListBox(Combo3_Amout_Day)
        Reset_Datgridview1()
    End Sub


    Private Sub Frm_Gu_IF_Dok_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Clear_Text()
    End Sub

    Private Sub Combo_Type_Pay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Type_Pay.SelectedIndexChanged
        ' This payment type forces the fixed-rate option and locks its combo. Any other payment
        ' type unlocks it again.
        If Combo_Type_Pay.Text = "ดอกเบี้ย" Then
            Combo_Type_Dok.Text = "ดอกเบี้ยคงที่"
            Me.Combo_Type_Dok.Enabled = False
        Else
            Me.Combo_Type_Dok.Enabled = True
        End If
    End Sub

    Private Sub ComboBo1_Type_Cycle_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBo1_Type_Cycle.SelectedIndexChanged
        ' The amount-per-day controls are shown only for this cycle type. For any other cycle the
        ' amount is reset to 1, so the numeric check in Btn_OK_Click still passes while the
        ' controls are hidden.
        If ComboBo1_Type_Cycle.Text = "รายวัน" Then
            Lbl_Amout_Day.Visible = True
            Combo3_Amout_Day.Visible = True
        Else
            Lbl_Amout_Day.Visible = False
            Combo3_Amout_Day.Visible = False
            Combo3_Amout_Day.Text = 1
        End If
    End Sub

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        If Not IsNumeric(Txt_PriceS_Net.Text) Then
            Txt_PriceS_Net.Focus()
            msg_confirm("กรุณาระบุข้อมูลให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If
        ' The text is converted to a number for this comparison, so any amount of 1000 or less is
        ' rejected. For example, "1000.00" fails and "1,500.00" passes.
        If Txt_PriceS_Net.Text <= 1000 Then
            Txt_PriceS_Net.Focus()
            msg_confirm("กรุณาระบุเงินกู้ !", "แจ้งเตือน")
            Exit Sub
        End If

        If Not IsNumeric(Txt_Bath_Day.Text) Then
            Txt_Bath_Day.Focus()
            msg_confirm("กรุณาระบุข้อมูลให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If
        If Not IsNumeric(ComboBox2_Cycle.Text) Then
            ComboBox2_Cycle.Focus()
            msg_confirm("กรุณาระบุข้อมูลให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If

        If Not IsNumeric(Combo3_Amout_Day.Text) Then
            Combo3_Amout_Day.Focus()
            msg_confirm("กรุณาระบุข้อมูลให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If
        If Not IsNumeric(Combo_Dok_Persen.Text) Then
            Combo_Dok_Persen.Focus()
            msg_confirm("กรุณาระบุข้อมูลให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If

        ' connect() runs before the command is built. The command then uses Cn when the switch
        ' setting is empty, and Cn2 otherwise.
        connect() '--- Save 

        Sql = "insert into TB_Gumoney_IF (GU_PriceS_Net,GU_Type_Pay,GU_Type_Cycle,GU_Cycle,GU_Amont_Day,GU_Type_Dok,GU_Dok_Persen,GU_Bath_Day) values(@GU_PriceS_Net,@GU_Type_Pay,@GU_Type_Cycle,@GU_Cycle,@GU_Amont_Day,@GU_Type_Dok,@GU_Dok_Persen, @GU_Bath_Day)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        ' Only the net amount is converted to Double here. The other values are sent as the
        ' controls' text.
        cmd.Parameters.AddWithValue("GU_PriceS_Net", CDbl(Txt_PriceS_Net.Text))
        cmd.Parameters.AddWithValue("GU_Type_Pay", Combo_Type_Pay.Text)
        cmd.Parameters.AddWithValue("GU_Type_Cycle", ComboBo1_Type_Cycle.Text)
        cmd.Parameters.AddWithValue("GU_Cycle", ComboBox2_Cycle.Text)
        cmd.Parameters.AddWithValue("GU_Amont_Day", Combo3_Amout_Day.Text)
        cmd.Parameters.AddWithValue("GU_Type_Dok", Combo_Type_Dok.Text)
        cmd.Parameters.AddWithValue("GU_Dok_Persen", Combo_Dok_Persen.Text)
        cmd.Parameters.AddWithValue("GU_Bath_Day", Txt_Bath_Day.Text)
        ' When no row is inserted, the form keeps its inputs. On success, the grid is reloaded and
        ' the inputs go back to their defaults.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else
            Reset_Datgridview1()
            Clear_Text()
        End If
    End Sub
    ''' <summary>
    ''' Sets the default values, and is also called when the form closes.
    ''' </summary>
    Private Sub Clear_Text()
        Txt_PriceS_Net.Text = "0.00"
        Combo_Type_Pay.Text = "ดอกเบี้ย"
        ComboBo1_Type_Cycle.Text = "รายเดือน"
        ComboBox2_Cycle.Text = "12"
        Combo3_Amout_Day.Text = "1"
        Combo_Type_Dok.Text = "ดอกเบี้ยคงที่"
        Combo_Dok_Persen.Text = "0.00"
        Txt_Bath_Day.Text = "0.00"
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from the table in RowsID order. Cell 0 keeps the RowsID used for deletes,
    ''' and cell 2 gets a 1-based running number, so three rows show 1, 2 and 3. Amounts and rates
    ''' are formatted as #,##0.00, so a stored 1500 shows as "1,500.00".
    ''' </summary>
    Friend Sub Reset_Datgridview1()

        Sql = String.Format("select * from TB_Gumoney_IF Order By RowsID ASC")
        Dim Dt1 As DataTable = cmd_excuteTeDataTable()
        With DataGridView1
            .Rows.Clear()
            For I As Integer = 0 To Dt1.Rows.Count - 1
                .Rows.Add(1)
                .Font = New Font("Tahoma", 11, FontStyle.Regular)
                .Rows(I).Height = 25
                .Rows(I).Cells(0).Value = Dt1.Rows(I)("RowsID").ToString
                .Rows(I).Cells(2).Value = CInt(I + 1)
                .Rows(I).Cells(3).Value = CDbl(Dt1.Rows(I)("GU_PriceS_Net")).ToString("#,##0.00")
                .Rows(I).Cells(4).Value = Dt1.Rows(I)("GU_Type_Pay").ToString
                .Rows(I).Cells(5).Value = Dt1.Rows(I)("GU_Type_Cycle").ToString
                .Rows(I).Cells(6).Value = Dt1.Rows(I)("GU_Cycle").ToString
                .Rows(I).Cells(7).Value = Dt1.Rows(I)("GU_Amont_Day").ToString
                .Rows(I).Cells(8).Value = Dt1.Rows(I)("GU_Type_Dok").ToString
                .Rows(I).Cells(9).Value = CDbl(Dt1.Rows(I)("GU_Dok_Persen")).ToString("#,##0.00")
                .Rows(I).Cells(10).Value = CDbl(Dt1.Rows(I)("GU_Bath_Day")).ToString("#,##0.00")

            Next
        End With
    End Sub
    Private Sub Combo_Type_Pay_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Type_Pay.KeyPress, Combo_Type_Dok.KeyPress, ComboBo1_Type_Cycle.KeyPress
        ' Marking every key as handled stops typing in these three combos, so their values can
        ' only be picked from the list.
        e.Handled = True
    End Sub



    Private Sub Txt_PriceS_Net_Leave(sender As Object, e As EventArgs) Handles Txt_PriceS_Net.Leave
        ' Reformats a valid amount when focus leaves the box, so 25000 becomes "25,000.00". Text
        ' that is not numeric is left as is for Btn_OK_Click to reject.
        If IsNumeric(Txt_PriceS_Net.Text) Then
            Dim A As Double = CDbl(Txt_PriceS_Net.Text)
            Txt_PriceS_Net.Text = A.ToString("#,##0.00")
        End If
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            With DataGridView1
                ' A click on the header row gives RowIndex -1 and throws here. The empty Catch
                ' then ignores that click, which leaves the earlier selection in the fields.
                RowID = .Rows(e.RowIndex).Cells(0).Value
                PriceM = .Rows(e.RowIndex).Cells(3).Value


                A = .Rows(e.RowIndex).Cells(4).Value
                B = .Rows(e.RowIndex).Cells(5).Value
                C = .Rows(e.RowIndex).Cells(6).Value
                D = .Rows(e.RowIndex).Cells(7).Value
                E1 = .Rows(e.RowIndex).Cells(8).Value
                F = .Rows(e.RowIndex).Cells(9).Value
                G = .Rows(e.RowIndex).Cells(10).Value
                Txt_PriceS_Net.Text = PriceM
                Combo_Type_Pay.Text = A
                ComboBo1_Type_Cycle.Text = B
                ComboBox2_Cycle.Text = C

                Combo3_Amout_Day.Text = D

                Combo_Type_Dok.Text = E1

                Combo_Dok_Persen.Text = F
                Txt_Bath_Day.Text = G
                ' A click in the column headed "..." also opens the context menu at the mouse
                ' position.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then

                    Dim P As Point = New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(P)
                End If
            End With


        Catch ex As Exception

        End Try
    End Sub

    Private Sub Btn_Select_OK_Click(sender As Object, e As EventArgs) Handles Btn_Select_OK.Click
        Select_List_OK()

    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' The first click of a double-click raises CellClick, so the fields are already filled
        ' from this row.
        Select_List_OK()
    End Sub
    ''' <summary>
    ''' Copies the stored row values into the controls on Frm_Gu_Ad and calls its Calcurator_Cycle.
    ''' It then closes this form, which also triggers Clear_Text through FormClosing.
    ''' </summary>
    Private Sub Select_List_OK()

        With Frm_Gu_Ad
            .Txt_Bath_Day.Text = RowID
            .Txt_PriceS_Net.Text = CDbl(PriceM).ToString("#,##0.00")
            .Combo_Type_Pay.Text = A
            .ComboBo1_Type_Cycle.Text = B
            .ComboBox2_Cycle.Text = C
            .Combo3_Amout_Day.Text = D
            .Combo_Type_Dok.Text = E1
            .Combo_Dok_Persen.Text = F
            .Txt_Bath_Day.Text = G
            .Calcurator_Cycle()


        End With
        Me.Close()
    End Sub

    Private Sub Btn_Del1_Click(sender As Object, e As EventArgs) Handles Btn_Del1.Click
        ' PriceM here is the formatted amount of the last clicked row, so the confirmation names
        ' the row to be removed.
        If confirm("  เอารายการ" & PriceM & "  ออกจากตาราง  " & vbCrLf _
                   & vbCrLf & " ใช่หรือไม่ !", "ยืนยัน") = vbYes Then '--------- ลบข้อมูลในตาราง
            ' Single quotes in RowID are doubled so the value stays inside the SQL string literal.
            ' A result of 0 rows means nothing matched that RowsID.
            Sql = "delete from TB_Gumoney_IF Where RowsID='" & Replace(RowID, "'", "''") & "'" '-------where ที่ต้องการลบ
            If cmd_excuteNonquery() = 0 Then
                msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")

            Else
                PlaySoundEffect_Delete()
                Reset_Datgridview1()
            End If
        End If

    End Sub

End Class
