' Lets the user add, browse, delete and pick product entries stored as type, brand and name rows
' in tb_Myservice_Prd_List. Three ListViews form a drill-down: choosing a type in ListView1
' narrows the brands in ListView2 and the names in ListView3, and choosing a brand narrows the
' names again, using the type remembered in M_Prd_Type when one was picked. Adding first checks
' that the name is not already in the table, and both adding and deleting rebuild all three lists
' through the Reset_Listview methods. Double-clicking a name copies its type, brand and name into
' the open Service_Ad_New form and closes this one. Each query text is put in M_cd.Sql before the
' M_cd call that runs it.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient

Public Class Ad_New_Service_Product
    ''' <summary>
    ''' Type last chosen in ListView1; when empty, a brand click is not filtered by type.
    ''' Reset_Listview1 and the closing handler clear it.
    ''' </summary>
    Private M_Prd_Type As String
    ''' <summary>
    ''' Brand last chosen in ListView2, used only to build the name query in ListView2_Click.
    ''' </summary>
    Private M_Prd_Bran As String
    Private Sub Ad_New_Service_Product_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The combo boxes start with the distinct types and brands already stored in the table.
        M_cd.Sql = "select Distinct Prd_Type from tb_Myservice_Prd_List Order by Prd_Type ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Type)

        M_cd.Sql = "select Distinct Prd_Bran from tb_Myservice_Prd_List Order by Prd_Bran ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Bran)
    End Sub

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        ' The checks run in the order name, brand, type; the first empty field gets focus and a
        ' warning, and nothing is saved. Only a truly empty string is caught, so text made only of
        ' spaces passes.
        If Txt_Name_Model.Text = "" Then
            Txt_Name_Model.Focus()
            M_cd.msg_confirm("กรุณาระบุ ชื่อสินค้าหรือรุ่น !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_Prd_Bran.Text = "" Then
            Txt_Prd_Bran.Focus()
            M_cd.msg_confirm("กรุณาระบุ ยี่ห้อ !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_Prd_Type.Text = "" Then
            Txt_Prd_Type.Focus()
            M_cd.msg_confirm("กรุณาระบุ ประเภท !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Names must be unique across the whole table, whatever their type or brand; single quotes
        ' are doubled so a name containing an apostrophe stays inside the SQL literal.
        M_cd.Sql = "select count(Prd_Name) from tb_Myservice_Prd_List Where Prd_Name='" & Replace(Txt_Name_Model.Text, "'", "''") & "'"
        If M_cd.cmd_excuteScalar > 0 Then
            Txt_Name_Model.Focus()
            Txt_Name_Model.SelectAll()
            M_cd.msg_confirm("ชื่อสินค้านี้มีอยู่แล้วไม่สามารถ ซ้ำกันได้ ", "แจ้งเตือน")
            Exit Sub
        Else
            insert_into_tb_New_Prd_Lis()
        End If
    End Sub
    Friend Sub insert_into_tb_New_Prd_Lis()
        Cursor.Current = Cursors.WaitCursor
        M_cd.Sql = "insert into tb_Myservice_Prd_List (Prd_Type,Prd_Bran,Prd_Name) values(@Prd_Type,@Prd_Bran,@Prd_Name)"
        ' An empty connection-switch setting selects M_cd.Cn and any other value selects M_cd.Cn2,
        ' which decides the database that receives the new row.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("Prd_Type", Txt_Prd_Type.Text)
        M_cd.cmd.Parameters.AddWithValue("Prd_Bran", Txt_Prd_Bran.Text)
        M_cd.cmd.Parameters.AddWithValue("Prd_Name", Txt_Name_Model.Text)
        ' Zero affected rows is reported as a failure. On success all three lists are rebuilt so a
        ' new type, brand or name appears, and only the name box is cleared, leaving type and
        ' brand in place for the next entry.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_error("ไม่สามารถ insert into tb_Myservice_Prd_List ได้ !", "ผิดพลาด")
        Else
            Reset_Listview1()
            Reset_Listview2()
            Reset_Listview3()
            M_cd.msg_ok("เพิ่มรายการสำเร็จ", "สำเร็จ")
            Txt_Name_Model.Text = ""
        End If
    End Sub

    Friend Sub Reset_Listview1()
        M_cd.Sql = "select Distinct Prd_Type from tb_Myservice_Prd_List Order By Prd_Type ASC"
        Dim ConDt As DataTable = M_cd.cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        ' Rebuilding the type list drops its selection, so the remembered type is cleared as well
        ' and later brand clicks are no longer filtered by type.
        M_Prd_Type = ""
        For i = 0 To ConDt.Rows.Count - 1
            ' Three slots are made but only two are set: column 0 holds the 1-based row number
            ' taken from the current item count, and column 1 holds the value.
            Dim data(2) As String
            data(0) = ListView1.Items.Count + 1
            data(1) = ConDt.Rows(i).Item("Prd_Type").ToString
            Dim row As New ListViewItem(data)
            ListView1.Items.Add(row)
        Next
        ' Coler LVI

        For x = 0 To ListView1.Items.Count - 2 Step 2
            ' Rows are striped in pairs, white then light yellow. The loop stops at Count-2, so
            ' with 5 items x takes 0 and 2, colouring items 0 to 3 and leaving item 4 at its
            ' default colour; with 0 or 1 items the loop does not run.
            ListView1.Items(x).BackColor = Color.White
            ListView1.Items(x + 1).BackColor = Color.LightYellow
        Next
    End Sub

    ''' <summary>
    ''' Same steps as Reset_Listview1 but for brands, and it leaves M_Prd_Type as it is.
    ''' </summary>
    Friend Sub Reset_Listview2()
        M_cd.Sql = "select Distinct Prd_Bran from tb_Myservice_Prd_List Order By Prd_Bran ASC"
        Dim ConDt As DataTable = M_cd.cmd_excuteTeDataTable()
        ListView2.Items.Clear()
        For i = 0 To ConDt.Rows.Count - 1
            Dim data(2) As String
            data(0) = ListView2.Items.Count + 1
            data(1) = ConDt.Rows(i).Item("Prd_Bran").ToString
            Dim row As New ListViewItem(data)
            ListView2.Items.Add(row)
        Next
        ' Coler LVI

        For x = 0 To ListView2.Items.Count - 2 Step 2
            ListView2.Items(x).BackColor = Color.White
            ListView2.Items(x + 1).BackColor = Color.LightYellow
        Next
    End Sub

    ''' <summary>
    ''' Lists every distinct name, with no type or brand filter.
    ''' </summary>
    Friend Sub Reset_Listview3()
        M_cd.Sql = "select Distinct Prd_Name from tb_Myservice_Prd_List Order By Prd_Name ASC"
        Dim ConDt As DataTable = M_cd.cmd_excuteTeDataTable()
        ListView3.Items.Clear()
        For i = 0 To ConDt.Rows.Count - 1
            Dim data(2) As String
            data(0) = ListView3.Items.Count + 1
            data(1) = ConDt.Rows(i).Item("Prd_Name").ToString
            Dim row As New ListViewItem(data)
            ListView3.Items.Add(row)
        Next
        ' Coler LVI

        For x = 0 To ListView3.Items.Count - 2 Step 2
            ListView3.Items(x).BackColor = Color.White
            ListView3.Items(x + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub Ad_New_Jumnum_Product_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing empties the inputs, the remembered type and all three lists, so none of them
        ' carry over if the same form instance is shown again.
        Cear_Textbox()
    End Sub
    Private Sub Cear_Textbox()
        Txt_Prd_Type.Text = ""
        Txt_Prd_Bran.Text = ""
        Txt_Name_Model.Text = ""
        M_Prd_Type = ""
        ListView1.Items.Clear()
        ListView2.Items.Clear()
        ListView3.Items.Clear()
    End Sub

    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        ' A click on empty space leaves SelectedItems empty and does nothing. Otherwise the column
        ' 1 text of the focused item becomes the type filter.
        If ListView1.SelectedItems.Count > 0 Then
            Dim i As Integer
            i = ListView1.FocusedItem.Index
            M_Prd_Type = ListView1.Items(i).SubItems(1).Text

            ' Both brands and names are narrowed to the chosen type. ListView1 itself is not
            ' rebuilt, so its selection stays visible.
            M_cd.Sql = "select Distinct Prd_Bran from tb_Myservice_Prd_List Where Prd_Type='" & Replace(M_Prd_Type, "'", "''") & "' Order By Prd_Bran ASC"
            Dim ConDt As DataTable = M_cd.cmd_excuteTeDataTable()
            ListView2.Items.Clear()
            For l = 0 To ConDt.Rows.Count - 1
                Dim data(2) As String
                data(0) = ListView2.Items.Count + 1
                data(1) = ConDt.Rows(l).Item("Prd_Bran").ToString
                Dim row As New ListViewItem(data)
                ListView2.Items.Add(row)
            Next
            For x = 0 To ListView2.Items.Count - 2 Step 2
                ListView2.Items(x).BackColor = Color.White
                ListView2.Items(x + 1).BackColor = Color.LightYellow
            Next

            M_cd.Sql = "select Distinct Prd_Name from tb_Myservice_Prd_List Where Prd_Type='" & Replace(M_Prd_Type, "'", "''") & "' Order By Prd_Name ASC"
            Dim ConDt1 As DataTable = M_cd.cmd_excuteTeDataTable()
            ListView3.Items.Clear()
            For n = 0 To ConDt1.Rows.Count - 1
                Dim data(2) As String
                data(0) = ListView3.Items.Count + 1
                data(1) = ConDt1.Rows(n).Item("Prd_Name").ToString
                Dim row As New ListViewItem(data)
                ListView3.Items.Add(row)
            Next
            ' Coler LVI
            For x = 0 To ListView3.Items.Count - 2 Step 2
                ListView3.Items(x).BackColor = Color.White
                ListView3.Items(x + 1).BackColor = Color.LightYellow
            Next
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ListView2_Click(sender As Object, e As EventArgs) Handles ListView2.Click
        If ListView2.SelectedItems.Count > 0 Then
            Dim i As Integer
            i = ListView2.FocusedItem.Index
            M_Prd_Bran = ListView2.Items(i).SubItems(1).Text
            ' With no type remembered, names are filtered by brand alone. Otherwise both must
            ' match, so only names stored with that exact type and brand pair are listed.
            If String.IsNullOrEmpty(M_Prd_Type) Then
                M_cd.Sql = "select Distinct Prd_Name from tb_Myservice_Prd_List Where Prd_Bran='" & Replace(M_Prd_Bran, "'", "''") & "' Order By Prd_Name ASC"
            Else
                M_cd.Sql = "select Distinct Prd_Name from tb_Myservice_Prd_List Where Prd_Type='" & Replace(M_Prd_Type, "'", "''") & "' AND Prd_Bran='" & Replace(M_Prd_Bran, "'", "''") & "' Order By Prd_Name ASC"
            End If
            Dim ConDt As DataTable = M_cd.cmd_excuteTeDataTable()
            ListView3.Items.Clear()
            For a = 0 To ConDt.Rows.Count - 1
                Dim data(2) As String
                data(0) = ListView3.Items.Count + 1
                data(1) = ConDt.Rows(a).Item("Prd_Name").ToString
                Dim row As New ListViewItem(data)
                ListView3.Items.Add(row)
            Next
            ' Coler LVI
            For x = 0 To ListView3.Items.Count - 2 Step 2
                ListView3.Items(x).BackColor = Color.White
                ListView3.Items(x + 1).BackColor = Color.LightYellow
            Next
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ListView3_DoubleClick(sender As Object, e As EventArgs) Handles ListView3.DoubleClick
        With Service_Ad_New
            ' Nothing happens unless the Service_Ad_New form is visible, because the chosen row is
            ' copied into its fields.
            If .Visible = True Then
                If ListView3.SelectedItems.Count > 0 Then
                    Dim i As Integer
                    i = ListView3.FocusedItem.Index
                    Dim itemx As String
                    itemx = ListView3.Items(i).SubItems(1).Text
                    M_cd.Sql = "select * from tb_Myservice_Prd_List Where Prd_Name='" & Replace(itemx, "'", "''") & "'"
                    Dim ConDt As DataTable = M_cd.cmd_excuteTeDataTable()
                    ' Rows(0) is taken because Btn_OK_Click keeps names unique. The type and brand
                    ' are read from the stored row, not from the other lists.
                    .Txt_Prd_Type.Text = ConDt.Rows(0).Item("Prd_Type").ToString
                    .Txt_Prd_Bran.Text = ConDt.Rows(0).Item("Prd_Bran").ToString
                    .Txt_Prd_Name_Model.Text = itemx
                Else
                    M_cd.msg_confirm("เลือกรายการ ผิดพลาด!", "แจ้งเตือน")
                    Exit Sub
                End If
                ' Focus moves to the IMEI/serial box of the target form before this form closes,
                ' so entry continues there.
                .Txt_Prd_IMEI_Serieal.Focus()
                .Txt_Prd_IMEI_Serieal.SelectAll()
                Me.Close()
            End If
        End With
    End Sub

    Private Sub Btn_Delete_item_Click(sender As Object, e As EventArgs) Handles Btn_Delete_item.Click
        If ListView3.SelectedItems.Count > 0 Then
            Dim i As Integer
            i = ListView3.FocusedItem.Index
            Dim itemx As String
            itemx = ListView3.Items(i).SubItems(1).Text
            ' The user must confirm first; answering No leaves the data untouched.
            If M_cd.confirm("คุณต้องการลบรายการ (  " & itemx & "  ) คุณต้องการดำเนินการใช่หรือไม่ ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Try
                ' Every row with that name is deleted. If no row was affected, the handler returns
                ' without refreshing the lists or showing a message.
                M_cd.Sql = "delete from tb_Myservice_Prd_List Where Prd_Name='" & Replace(itemx, "'", "''") & "'"
                If M_cd.cmd_excuteNonquery = 0 Then Exit Sub
                Reset_Listview1()
                Reset_Listview2()
                Reset_Listview3()
                M_cd.msg_ok("ลบรายการข้อมูล สำเร็จ", "สำเร็จ")
            Catch ex As Exception
                ' Any exception from the delete or from rebuilding the lists ends up here and is
                ' shown as one generic warning.
                M_cd.msg_confirm("กระบวนการ ลบ ผิดพลาด !", "แจ้งเตือน")
                Exit Sub
            End Try
        End If
    End Sub
End Class
