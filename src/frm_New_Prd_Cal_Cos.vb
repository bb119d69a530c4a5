' Collects six cost parts for one product, totals them and saves the breakdown per shop and
' product in tb_Price_Cos. Pressing Enter in each part box recalculates and moves focus to the
' next box; the last box moves focus to the save button. Cal_Total_Cos parses and reformats all
' six boxes and sets Cos_Valid, and both save handlers check Cos_Valid before touching the
' database. A save replaces any existing row for the shop and product with a fresh insert, then
' sends the formatted total back to another form. The second save handler also writes the total to
' tb_Product.Prd_Cos.
Imports System.Data.SqlClient

Public Class frm_New_Prd_Cal_Cos

    ''' <summary>
    ''' True when the last Cal_Total_Cos parsed all six parts.
    ''' </summary>
    Private Cos_Valid As Boolean

    ''' <summary>
    ''' ------------------------------------------------------------------------------------------------------------------------
    ''' คำนวน Total Cos - Enter
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txt_Cos_1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cos_1.KeyPress
        ' Marking the key handled stops the Enter character from reaching the box, so the
        ' recalculation runs before focus moves on.
        If e.KeyChar = Chr(13) Then
            ''' 13 = Enter
            e.Handled = True
            Cal_Total_Cos()
            txt_Cos_2.Focus()
        End If
    End Sub
    Private Sub txt_Cos_2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cos_2.KeyPress
        If e.KeyChar = Chr(13) Then
            ''' 13 = Enter
            e.Handled = True
            Cal_Total_Cos()
            txt_Cos_3.Focus()
        End If
    End Sub
    Private Sub txt_Cos_3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cos_3.KeyPress
        If e.KeyChar = Chr(13) Then
            ''' 13 = Enter
            e.Handled = True
            Cal_Total_Cos()

            txt_Cos_4.Focus()
        End If
    End Sub
    Private Sub txt_Cos_4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cos_4.KeyPress
        If e.KeyChar = Chr(13) Then
            ''' 13 = Enter
            e.Handled = True
            Cal_Total_Cos()

            txt_Cos_5.Focus()
        End If
    End Sub
    Private Sub txt_Cos_5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cos_5.KeyPress
        If e.KeyChar = Chr(13) Then
            ''' 13 = Enter
            e.Handled = True
            Cal_Total_Cos()

            txt_Cos_6.Focus()
        End If
    End Sub
    Private Sub txt_Cos_6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cos_6.KeyPress
        If e.KeyChar = Chr(13) Then
            ''' 13 = Enter
            e.Handled = True
            ' Focus moves to the save button before the recalculation, so an input error message
            ' appears with the save button already focused.
            btn_Ad_Save_Prd.Focus()
            Cal_Total_Cos()
        End If
    End Sub
    ''' <summary>
    '''  คำนวน
    ''' </summary>
    Private Sub Cal_Total_Cos()
        Try
            Dim cos_1 As Double
            Dim cos_2 As Double
            Dim cos_3 As Double
            Dim cos_4 As Double
            Dim cos_5 As Double
            Dim cos_6 As Double
            Dim Total_Cos As Double
            ' Each Text is converted implicitly to Double, so empty or non-numeric text throws and
            ' control jumps to the Catch before any box is rewritten.
            cos_1 = txt_Cos_1.Text
            cos_2 = txt_Cos_2.Text
            cos_3 = txt_Cos_3.Text
            cos_4 = txt_Cos_4.Text
            cos_5 = txt_Cos_5.Text
            cos_6 = txt_Cos_6.Text

            ' For example, parts 100, 50.5, 0, 0, 0 and 0 give a total of 150.5, which is shown as
            ' "150.50". A part of 1234.5 is shown as "1,234.50".
            Total_Cos = cos_1 + cos_2 + cos_3 + cos_4 + cos_5 + cos_6
            ''' คำนวน
            txt_Total_Cos.Text = Total_Cos.ToString("#,##0.00")
            ' The parts are written back in the same format, so the boxes hold the exact text that
            ' the insert later stores.
            txt_Cos_1.Text = cos_1.ToString("#,##0.00")
            txt_Cos_2.Text = cos_2.ToString("#,##0.00")
            txt_Cos_3.Text = cos_3.ToString("#,##0.00")
            txt_Cos_4.Text = cos_4.ToString("#,##0.00")
            txt_Cos_5.Text = cos_5.ToString("#,##0.00")
            txt_Cos_6.Text = cos_6.ToString("#,##0.00")
            Cos_Valid = True


        Catch ex As Exception
            ' A failed parse leaves every box as it was and clears the flag, so neither save
            ' handler continues.
            Cos_Valid = False
            msg_error("ใส่ข้อมูลผิดพลาด", "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' ลบ Refresh
    ''' </summary>
    Private Sub Refrest()
        ' Resetting to "0" keeps the following Cal_Total_Cos from failing, so the total shows
        ' "0.00" and Cos_Valid becomes True.
        txt_Cos_1.Text = "0"
        txt_Cos_2.Text = "0"
        txt_Cos_3.Text = "0"
        txt_Cos_4.Text = "0"
        txt_Cos_5.Text = "0"
        txt_Cos_6.Text = "0"
        txt_Cos_1.Focus()
        Cal_Total_Cos()
    End Sub
    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles btn_Refrest.Click
        ''' Play Sound
        M_gn.PlaySoundEffect_Click()

        Refrest()

    End Sub
    Private Sub frm_New_Prd_Cal_Cos_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Both save buttons are hidden and every box is cleared when the form closes, so the next
        ' opening starts empty with neither button visible until it is shown again.
        btn_Ad_Save_Prd.Visible = False
        btn_Ad_Save_Reciview.Visible = False
        Refrest()
        txt_Prd_ID.Clear()
        txt_Prd_Name.Clear()
        txt_Cos_1.Focus()
    End Sub
    ''' <summary>
    ''' Save
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btn_Ad_Save_Click(sender As Object, e As EventArgs) Handles btn_Ad_Save_Prd.Click
        ' The total is recalculated even when Enter was never pressed, so the saved parts and
        ' total match what is on screen.
        Cal_Total_Cos()
        If Not Cos_Valid Then Exit Sub
        ' With no product ID there is nothing to save against, so the form shows an error and
        ' closes.
        If txt_Prd_ID.Text = "" Then
            msg_error("รายการสินค้านี้ ยังไม่เคยถูกสร้างหรือยังไม่มีข้อมูล !", "ผิดพลาด")
            Me.Close()
        Else
            If confirm("คุณยืนยันใช้ราคาต้นทุน  " & txt_Total_Cos.Text & "  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If
            ''' check
            Sql = "select count (*) from tb_Price_Cos where Shop_ID='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND prd_ID='" & Replace(txt_Prd_ID.Text, "'", "''") & "'"
            ' When a row already exists it is deleted and then inserted again, which leaves one
            ' row per shop and product. If the delete affects no rows, the handler stops without
            ' inserting.
            If cmd_excuteScalar() > 0 Then
                ''' delete process
                Sql = "delete from tb_Price_Cos where Shop_ID='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND prd_ID = '" & Replace(txt_Prd_ID.Text, "'", "''") & "'"
                If cmd_excuteNonquery() = 0 Then
                    msg_error("ไม่สามารถลบข้อมูล tb_Price_Cos ได้ !", "ผิดพลาด")
                    Exit Sub
                Else
                    ''' Insert  process
                    Insert_into_Price_Cos()
                End If ''' Cmd dalete 
            Else
                ''' Insert  process
                Insert_into_Price_Cos()
            End If
            ''' Pass ResultVale - Sent Value Main From
            ''' ------------------------------------------------------------------
            Dim Result_Value As Double = txt_Total_Cos.Text
            ' The value goes to the frm_New_Product default instance before this form closes.
            frm_New_Product.txt_Price_Cos.Text = Result_Value.ToString("#,##0.00")
            Me.Close()
        End If
    End Sub
    Private Sub Insert_into_Price_Cos()
        ' connect() runs before the command is built. The settings value decides whether the
        ' command uses Cn or Cn2.
        connect()
        ' The insert has no column list, so the nine values must follow the table's column order:
        ' product, six parts, total, then shop.
        Sql = "insert into tb_Price_Cos values(@prd_ID,@Price_Cos_1,@Price_Cos_2,@Price_Cos_3,@Price_Cos_4,@Price_Cos_5,@Price_Cos_6,@Price_Cos_Total,@Shop_ID)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Prd_ID", txt_Prd_ID.Text)
        ' The parts and the total are sent as the displayed text, including thousands separators,
        ' not as Doubles.
        cmd.Parameters.AddWithValue("Price_Cos_1", txt_Cos_1.Text)
        cmd.Parameters.AddWithValue("Price_Cos_2", txt_Cos_2.Text)
        cmd.Parameters.AddWithValue("Price_Cos_3", txt_Cos_3.Text)
        cmd.Parameters.AddWithValue("Price_Cos_4", txt_Cos_4.Text)
        cmd.Parameters.AddWithValue("Price_Cos_5", txt_Cos_5.Text)
        cmd.Parameters.AddWithValue("Price_Cos_6", txt_Cos_6.Text)
        cmd.Parameters.AddWithValue("Price_Cos_Total", txt_Total_Cos.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)

        ' A zero row count shows an error. The calling handler does not check this outcome.
        If cmd.ExecuteNonQuery = 0 Then
            msg_error("insert ข้อมูล Price Cos ไม่สำเร็จ ! ", "ผิดพลาด")
            Exit Sub
        Else
        End If
    End Sub
    ''' <summary>
    ''' Save & Sent Revice
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btn_Ad_Save_Reciview_Click(sender As Object, e As EventArgs) Handles btn_Ad_Save_Reciview.Click
        ''' Play Sound
        M_gn.PlaySoundEffect_Click()
        ' Same steps as the plain save, followed by an update of the product's cost in tb_Product.
        Cal_Total_Cos()
        If Not Cos_Valid Then Exit Sub
        If txt_Prd_ID.Text = "" Then
            msg_error("รายการสินค้านี้ ยังไม่เคยถูกสร้างหรือยังไม่มีข้อมูล !", "ผิดพลาด")
            Me.Close()
        Else
            ''' asking - Saving Price Cos
            If confirm("คุณยืนยันใช้ราคาต้นทุน  " & txt_Total_Cos.Text & "  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If
            ''' check
            Sql = "select count (*) from tb_Price_Cos where Shop_ID='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND prd_ID='" & Replace(txt_Prd_ID.Text, "'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                ''' delete process
                Sql = "delete from tb_Price_Cos where Shop_ID='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND prd_ID = '" & Replace(txt_Prd_ID.Text, "'", "''") & "'"
                If cmd_excuteNonquery() = 0 Then
                    msg_error("ไม่สามารถลบข้อมูล tb_Price_Cos ได้ !", "ผิดพลาด")
                    Exit Sub
                Else
                    ''' Insert  process
                    Insert_into_Price_Cos()
                End If ''' Cmd dalete 
            Else
                ''' Insert  process
                Insert_into_Price_Cos()
            End If '' check 

            ''' Pass ResultVale - Sent Value Main From
            ''' ------------------------------------------------------------------
            Dim Result_Value As Double = txt_Total_Cos.Text
            ''' แก้ไข Price_Cos +++++++++++++++++++++++++++++++++++++++++++++++++++++++
            Sql = "Update tb_Product Set Prd_Cos=@Prd_Cos where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Prd_Cos", Result_Value)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Prd_ID", txt_Prd_ID.Text)
            ' The form closes and frm_New_Rcv_Prc_Selec gets the total only when the update
            ' matches a product row. Otherwise an error shows and the form stays open, with
            ' tb_Price_Cos already written.
            If cmd.ExecuteNonQuery = 0 Then
                msg_error("แก้ไขราคาต้นทุน Total_Cos ไม่สำเร็จ !", "ผิดพลาด")
            Else
                frm_New_Rcv_Prc_Selec.txt_AVG_Prc_Cos.Text = Result_Value.ToString("#,##0.00")
                Me.Close()
            End If
        End If
    End Sub
End Class
