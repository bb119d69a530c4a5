' Loads the first worksheet, named Sheet1, of a chosen Excel workbook into DataGridView1, then
' imports its rows into TB_Product. The grid is the only state the handlers share: the file button
' fills it, the clear button and form closing empty it, and the import button reads it by column
' position. The import runs in three passes over the grid: it checks number columns and duplicate
' codes, finds the next free Line_ID, then inserts one row at a time. Nothing is inserted unless
' every row passes validation and the user confirms.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Public Class frm_Prd_Import_Excel
    ''' <summary>
    ''' Base for numbering the imported rows. It is set on each import, and row i is stored with
    ''' Line_ID + i.
    ''' </summary>
    Dim Line_ID As Integer

    Private Sub Btn_Ad_File_Click(sender As Object, e As EventArgs) Handles Btn_Ad_File.Click
        Dim fileaa As String
        Dim cnn As OleDbConnection
        Dim da As OleDbDataAdapter
        Dim ds As DataSet
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Lbl_File_add.Text = OpenFileDialog1.FileName
            ' The data source is detached first, because Rows.Clear throws on a grid that is still
            ' bound.
            DataGridView1.DataSource = Nothing
            DataGridView1.Columns.Clear()
            DataGridView1.Rows.Clear()
            Try
                System.Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor
                fileaa = Lbl_File_add.Text
                ' The ACE OLEDB provider reads the workbook as a database, and by its default the
                ' first sheet row supplies the column names.
                cnn = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & fileaa & ";Extended Properties=Excel 12.0;")
                da = New OleDbDataAdapter("select * from [Sheet1$]", cnn)
                ds = New DataSet
                ' An error while opening or reading the sheet lands in the Catch below and leaves
                ' the grid empty.
                da.Fill(ds)
                DataGridView1.DataSource = ds.Tables(0)
                cnn.Close()
            Catch ex As Exception
                MsgBox(ex.Message.ToString())
            End Try
        End If
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        ' Detaching before clearing keeps Rows.Clear from throwing; the label goes back to its
        ' placeholder.
        DataGridView1.DataSource = Nothing
        DataGridView1.Columns.Clear()
        DataGridView1.Rows.Clear()
        Lbl_File_add.Text = "..."
    End Sub

    ''' <summary>
    ''' Cells are read by position: 1 is P_ID, 2 is the name (used for both P_Name and P_Detail), 3
    ''' to 6 are group, unit, brand and type, and 7 to 10 must be numeric. Cell 0 is never read.
    ''' </summary>
    Private Sub Btn_Confirm_Import_Click(sender As Object, e As EventArgs) Handles Btn_Confirm_Import.Click
        With DataGridView1
            If .Rows.Count = 0 Then
                M_cd.msg_confirm("ยังไม่มีรายการ !", "แจ้งเตือน")
                Exit Sub
            Else
                Dim Dup As Integer = 0 ' ตัวแปร Dup นับ รายการ P_ID ซ้ำ
                For X = 0 To .Rows.Count - 1
                    System.Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

                    ' The first non-numeric value in columns 7 to 10 moves the cursor to that cell
                    ' and stops the whole import, before any duplicate check on later rows.
                    If Not IsNumeric(.Rows(X).Cells(7).Value) Then
                        .CurrentCell = .Rows(X).Cells(7)
                        M_cd.msg_confirm("กรุณาระบุเป็นตัวเลข !", "แจ้งเตือน")
                        Exit Sub
                    End If
                    If Not IsNumeric(.Rows(X).Cells(8).Value) Then
                        .CurrentCell = .Rows(X).Cells(8)
                        M_cd.msg_confirm("กรุณาระบุเป็นตัวเลข !", "แจ้งเตือน")
                        Exit Sub
                    End If
                    If Not IsNumeric(.Rows(X).Cells(9).Value) Then
                        .CurrentCell = .Rows(X).Cells(9)
                        M_cd.msg_confirm("กรุณาระบุเป็นตัวเลข !", "แจ้งเตือน")
                        Exit Sub
                    End If
                    If Not IsNumeric(.Rows(X).Cells(10).Value) Then
                        .CurrentCell = .Rows(X).Cells(10)
                        M_cd.msg_confirm("กรุณาระบุเป็นตัวเลข !", "แจ้งเตือน")
                        Exit Sub
                    End If

                    ' Doubling each single quote keeps a code such as O'Neil from ending the SQL
                    ' string literal early.
                    M_cd.Sql = "select count (*) from TB_Product where P_ID='" & Replace(Convert.ToString(.Rows(X).Cells(1).Value), "'", "''") & "'"
                    ' A row counts as a duplicate if its code is already in TB_Product or appears
                    ' in an earlier grid row. The loop keeps going, so every duplicate is marked
                    ' red before the count is shown.
                    If M_cd.cmd_excuteScalar() > 0 OrElse CodeSeenBefore(X) Then
                        Dup = Dup + 1
                        .Rows(X).Cells(1).Style.ForeColor = Color.Red
                        .CurrentCell = .Rows(X).Cells(1)
                        Continue For
                    End If
                Next

                If Dup > 0 Then
                    M_cd.msg_confirm("รหัสมีอยู่แล้วคุณไม่สามารถเพิ่ม ซ้ำกันได้ ! ( " & Dup & " )", "แจ้งเตือน")
                    Exit Sub
                Else
                    If M_cd.confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                        Exit Sub
                    End If

                    M_cd.Sql = "select TOP(1) Line_ID from TB_Product Order by Line_ID DESC"
                    Dim dt_Shor As DataTable = M_cd.cmd_excuteTeDataTable()
                    ' Row i gets the next number after the highest existing Line_ID plus i. For
                    ' example, if the top Line_ID is 120, three rows get 121, 122 and 123.
                    ' When TB_Product holds no rows yet, numbering starts at 1.
                    If dt_Shor.Rows.Count = 0 Then
                        Line_ID = 1
                    Else
                        Line_ID = dt_Shor.Rows(0)("Line_ID") + 1
                    End If

                    Dim I_Ok As Integer = 0
                    Dim P_ID_ As String
                    Dim P_Name_ As String
                    ' Every grid row is inserted, since the earlier checks already rejected the
                    ' batch if any row failed.
                    For i = 0 To .Rows.Count - 1
                        P_ID_ = .Rows(i).Cells(1).Value
                        P_Name_ = .Rows(i).Cells(2).Value

                        ' Each row opens the connection through M_cd.connect, then builds a new
                        ' command with a fresh parameter list.
                        M_cd.connect()
                        M_cd.Sql = "insert into TB_Product (Line_ID,P_ID,P_Name,P_Detail,P_GrName,P_Unit,P_Bran,P_ON_OFF,P_Qty,P_Qty_Min,P_PriceC,P_Type,P_PriceS,P_PriceS2,P_W_Day) values(@Line_ID,@P_ID,@P_Name,@P_Detail,@P_GrName,@P_Unit,@P_Bran,@P_ON_OFF,@P_Qty,@P_Qty_Min,@P_PriceC,@P_Type,@P_PriceS,@P_PriceS2,@P_W_Day)"
                        ' An empty setting sends the insert to Cn, and any other value sends it to
                        ' Cn2.
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If
                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("Line_ID", Line_ID + i)
                        M_cd.cmd.Parameters.AddWithValue("P_ID", P_ID_)
                        M_cd.cmd.Parameters.AddWithValue("P_Name", P_Name_)
                        M_cd.cmd.Parameters.AddWithValue("P_Detail", P_Name_)
                        M_cd.cmd.Parameters.AddWithValue("P_GrName", .Rows(i).Cells(3).Value)
                        M_cd.cmd.Parameters.AddWithValue("P_Unit", .Rows(i).Cells(4).Value)
                        M_cd.cmd.Parameters.AddWithValue("P_Bran", .Rows(i).Cells(5).Value)
                        ' New products start switched on, with zero stock and zero minimum stock.
                        M_cd.cmd.Parameters.AddWithValue("P_ON_OFF", "เปิดใช้งาน")
                        M_cd.cmd.Parameters.AddWithValue("P_Qty", 0)
                        M_cd.cmd.Parameters.AddWithValue("P_Qty_Min", 0)
                        ' CDbl cannot meet a non-numeric value here, because the validation pass
                        ' already checked columns 7 to 10 with IsNumeric.
                        M_cd.cmd.Parameters.AddWithValue("P_PriceC", CDbl(.Rows(i).Cells(8).Value))
                        M_cd.cmd.Parameters.AddWithValue("P_Type", .Rows(i).Cells(6).Value)
                        M_cd.cmd.Parameters.AddWithValue("P_PriceS", CDbl(.Rows(i).Cells(9).Value))
                        M_cd.cmd.Parameters.AddWithValue("P_PriceS2", CDbl(.Rows(i).Cells(10).Value))
                        M_cd.cmd.Parameters.AddWithValue("P_W_Day", CDbl(.Rows(i).Cells(7).Value))
                        ' Only rows that report an affected record turn green and count toward the
                        ' success message.
                        If M_cd.cmd.ExecuteNonQuery > 0 Then
                            .Rows(i).Cells(1).Style.ForeColor = Color.Green
                            .Rows(i).Cells(2).Style.ForeColor = Color.Green
                            .CurrentCell = .Rows(i).Cells(1)
                            I_Ok = I_Ok + 1
                        End If
                    Next

                    If I_Ok > 0 Then
                        M_cd.msg_ok("บันทึกรายการสำเร็จ ( " & I_Ok & " )", "สำเร็จ")
                    Else
                        M_cd.msg_confirm("บันทึกรายการ ( " & I_Ok & " )", "แจ้งเตือน")
                    End If
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Compares only against rows above X, so the first occurrence of a code stays unmarked. For
    ''' example, with codes A, B, A, only row 2 is flagged and Dup ends at 1. Codes are compared as
    ''' strings, so an empty cell matches other empty cells.
    ''' </summary>
    Private Function CodeSeenBefore(X As Integer) As Boolean
        Dim code As String = Convert.ToString(DataGridView1.Rows(X).Cells(1).Value)
        For k = 0 To X - 1
            If Convert.ToString(DataGridView1.Rows(k).Cells(1).Value) = code Then Return True
        Next
        Return False
    End Function

    Private Sub frm_Prd_Import_Excel_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Same reset as the clear button, so the form opens empty the next time it is shown.
        DataGridView1.DataSource = Nothing
        DataGridView1.Columns.Clear()
        DataGridView1.Rows.Clear()
        Lbl_File_add.Text = "..."
    End Sub
End Class
