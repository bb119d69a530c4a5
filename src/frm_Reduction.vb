' A Windows Forms dialog that records a reduction (ปรับลด) or an increase to the principal of a
' bill, saving one row in tb_Reduction and then rewriting Prd_Price in tb_Jumnum_Sub. Btn_OK_Click
' validates the input and either inserts or updates, depending on the button caption. On success
' it calls Updatetb_Jumnum_Sub, which updates the sub-row, refreshes the open lists, previews a
' printout and closes the form. On insert, that path also calls Line_Post_Messege3 to push a
' summary through the LINE messaging call. Calculat keeps the balance box in step as the amount or
' the type changes.
Imports System.Data.SqlClient
Public Class frm_Reduction

    ''' <summary>
    ''' Working values for Calculat: M1 is the principal, M2 is the entered adjustment and M3 is the
    ''' resulting balance. M1 keeps its last value between calls, while M2 and M3 are reset to zero
    ''' each time.
    ''' </summary>
    Dim M1 As Double
    Dim M2 As Double
    Dim M3 As Double

    ''' <summary>
    ''' Fills the remark list with distinct past remarks for this shop and the employee list with
    ''' "FirstName LastName" of the shop's users. It then preselects the logged-in user. The lookup
    ''' expects the current user's row to exist, because Rows(0) is read without a check.
    ''' </summary>
    Private Sub frm_Reduction_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor


        M_cd.Sql = "select Distinct Re_Remark from tb_Reduction Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Re_Remark ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Remark)

        M_cd.Sql = "select (FirstName+' '+LastName)as Name_Lastname from tb_User_Account Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Name_Lastname ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_EM_Name)

        M_cd.Sql = "select * from tb_User_Account where Username='" & Frm_main.StatusLabel_Username.Text & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        Dim DAU As DataTable = M_cd.cmd_excuteTeDataTable()
        Txt_EM_Name.Text = DAU.Rows(0).Item("FirstName") & " " & DAU.Rows(0).Item("LastName")

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Writes the next reduction document number into txt_Bil_ID_Re in the form ShopID-RE plus six
    ''' digits. On any exception it shows an error and leaves the box unchanged.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Try

            ' The count only decides whether the shop has any earlier reduction. If it has none,
            ' numbering starts at 000001.
            M_cd.Sql = "select count(Bil_ID_Re) from tb_Reduction Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
            If M_cd.cmd_excuteScalar > 0 Then
                ' Maxid is the last six characters of each existing number. Because those
                ' characters are zero-padded, sorting them as text in descending order puts the
                ' highest sequence first.
                M_cd.Sql = "select TOP(1)  getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd, RIGHT(Bil_ID_Re,6) AS Maxid from tb_Reduction Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Maxid DESC"
                Dim DA As DataTable = M_cd.cmd_excuteTeDataTable()
                Dim M_ID As Integer
                ' Example: a top Maxid of "000123" converts to 123, plus one gives 124. PadLeft
                ' makes it "000124", so a shop ID of "A" yields "A-RE000124".
                M_ID = DA.Rows(0).Item("Maxid") + 1
                txt_Bil_ID_Re.Text = Frm_main.StatusLbl_Shop_ID.Text & "-RE" & M_ID.ToString().PadLeft(6, "0"c)
            Else
                M_cd.Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                Dim DA As DataTable = M_cd.cmd_excuteTeDataTable()

                txt_Bil_ID_Re.Text = Frm_main.StatusLbl_Shop_ID.Text & "-RE" & "000001"
            End If
        Catch ex As Exception
            M_cd.msg_error("ไม่สามารถเชื่อมต่อฐานข้อมูล รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Checks run in this order: a type must be chosen, the amount must be numeric, and for a
    ''' reduction the amount must be below the principal. Each failing check stops the save. The
    ''' button caption then picks the branch: ยืนยันรายการ inserts a new reduction row and
    ''' แก้ไขรายการ updates the existing one by shop and document number.
    ''' </summary>
    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        If Combo_Type.Text = "" Then
            M_cd.msg_confirm("กรุณาเลือก การปรับลดหรือเพิ่ม !", "แจ้งเตือน")
            Exit Sub
        End If
        If IsNumeric(Txt_Prd_Price_Reduction.Text) = False Then
            Txt_Prd_Price_Reduction.Focus()
            Txt_Prd_Price_Reduction.SelectAll()
            M_cd.msg_confirm("กรุณาระบุ เป็นตัวเลข !", "แจ้งเตือน")
            Exit Sub
        End If
        If Combo_Type.Text = "ปรับลด" Then
            ' Example: with a principal of 5,000, a reduction of 5,000 or more is refused, while
            ' 4,999 passes.
            If CDbl(Txt_Prd_Price_Reduction.Text) >= CDbl(Txt_Prd_Price.Text) Then
                Txt_Prd_Price_Reduction.Focus()
                Txt_Prd_Price_Reduction.SelectAll()
                M_cd.msg_confirm("การปรับลดยอดเงิน ไม่ควรมากกว่าหรือเท่ากับเงินต้น !", "แจ้งเตือน")
                Exit Sub
            End If
        End If
        If Btn_OK.Text = "ยืนยันรายการ" Then
            If M_cd.confirm("คุณต้องการทำรายการใช่หรือไม่ ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

            M_cd.connect()
            M_cd.Sql = "insert into tb_Reduction (Shop_ID,Bil_ID,Bil_ID_Re,Re_Date,Re_Level_id,Re_Price_befor,Re_Price_after,Re_Remark,Re_EM_Name,Re_Price_after_ad) values(@Shop_ID,@Bil_ID,@Bil_ID_Re,@Re_Date,@Re_Level_id,@Re_Price_befor,@Re_Price_after,@Re_Remark,@Re_EM_Name,@Re_Price_after_ad)"

            ' An empty Swicht_ConnectionString_Control setting picks Cn, and any other value picks
            ' Cn2. The same choice is repeated before every command in this form.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If

            M_cd.cmd.Parameters.Clear()

            M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            M_cd.cmd.Parameters.AddWithValue("Bil_ID", txt_Bil_ID.Text)
            M_cd.cmd.Parameters.AddWithValue("Bil_ID_Re", txt_Bil_ID_Re.Text)
            M_cd.cmd.Parameters.AddWithValue("Re_Date", M_gn.GetdateStart(DateTimePicker1.Value))
            M_cd.cmd.Parameters.AddWithValue("Re_Level_id", txt_Count_Level_ID.Text)
            M_cd.cmd.Parameters.AddWithValue("Re_Price_befor", CDbl(Txt_Prd_Price.Text))
            ' Only one of the two amount columns carries the entered figure. Re_Price_after holds
            ' a reduction, Re_Price_after_ad holds an increase, and the other column is stored as
            ' 0. Line_Post_Messege3 reads these back by the same rule.
            If Combo_Type.Text = "ปรับลด" Then
                M_cd.cmd.Parameters.AddWithValue("Re_Price_after", CDbl(Txt_Prd_Price_Reduction.Text))
                M_cd.cmd.Parameters.AddWithValue("Re_Price_after_ad", 0)
            Else
                M_cd.cmd.Parameters.AddWithValue("Re_Price_after", 0)
                M_cd.cmd.Parameters.AddWithValue("Re_Price_after_ad", CDbl(Txt_Prd_Price_Reduction.Text))
            End If

            M_cd.cmd.Parameters.AddWithValue("Re_Remark", Txt_Remark.Text)
            M_cd.cmd.Parameters.AddWithValue("Re_EM_Name", Txt_EM_Name.Text)

            ' Only a reported row count above zero continues to Updatetb_Jumnum_Sub. With zero
            ' rows it shows an error and the form stays open.
            If M_cd.cmd.ExecuteNonQuery() = 0 Then
                M_cd.msg_error("ไม่สามารถทำรายการได้ !", "ผิดพลาด")
            Else
                Updatetb_Jumnum_Sub()

            End If
        ElseIf Btn_OK.Text = "แก้ไขรายการ" Then
            ' Edit mode keeps Bil_ID and Re_Level_id as stored and rewrites only the date, the
            ' amounts, the remark and the employee name.
            If M_cd.confirm("คุณต้องการแก้ไขรายการใช่หรือไม่ ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            M_cd.connect()

            M_cd.Sql = "Update tb_Reduction Set Re_Date=@Re_Date,Re_Price_befor=@Re_Price_befor,Re_Price_after=@Re_Price_after,Re_Remark=@Re_Remark,Re_EM_Name=@Re_EM_Name,Re_Price_after_ad=@Re_Price_after_ad Where Shop_ID=@Shop_ID AND Bil_ID_Re=@Bil_ID_Re"

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If

            M_cd.cmd.Parameters.Clear()

            M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            M_cd.cmd.Parameters.AddWithValue("Bil_ID_Re", txt_Bil_ID_Re.Text)
            M_cd.cmd.Parameters.AddWithValue("Re_Date", M_gn.GetdateStart(DateTimePicker1.Value))

            M_cd.cmd.Parameters.AddWithValue("Re_Price_befor", CDbl(Txt_Prd_Price.Text))
            If Combo_Type.Text = "ปรับลด" Then
                M_cd.cmd.Parameters.AddWithValue("Re_Price_after", CDbl(Txt_Prd_Price_Reduction.Text))
                M_cd.cmd.Parameters.AddWithValue("Re_Price_after_ad", 0)
            Else
                M_cd.cmd.Parameters.AddWithValue("Re_Price_after", 0)
                M_cd.cmd.Parameters.AddWithValue("Re_Price_after_ad", CDbl(Txt_Prd_Price_Reduction.Text))
            End If

            M_cd.cmd.Parameters.AddWithValue("Re_Remark", Txt_Remark.Text)
            M_cd.cmd.Parameters.AddWithValue("Re_EM_Name", Txt_EM_Name.Text)

            If M_cd.cmd.ExecuteNonQuery() = 0 Then
                M_cd.msg_error("ไม่สามารถทำรายการได้ !", "ผิดพลาด")
            Else
                Updatetb_Jumnum_Sub()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rewrites Prd_Price in tb_Jumnum_Sub to the principal minus or plus the adjustment. It reads
    ''' Btn_OK.Text again to tell insert from edit, so the caption must not change between the save
    ''' and this call. Me.Close is reached only when no branch exits early, so a failed update keeps
    ''' the form open.
    ''' </summary>
    Private Sub Updatetb_Jumnum_Sub()
        If Btn_OK.Text = "ยืนยันรายการ" Then
            ' The count covers every ขายฝาก row of the shop, not just this bill. If the shop has
            ' none, nothing is updated, notified or printed, yet the form still closes.
            M_cd.Sql = "select count(Bil_ID) from tb_Jumnum_Sub Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND Status='ขายฝาก'"
            If M_cd.cmd_excuteScalar > 0 Then
                M_cd.connect()
                M_cd.Sql = "Update tb_Jumnum_Sub SET Prd_Price=@Prd_Price Where Shop_ID=@Shop_ID AND Bil_ID=@Bil_ID AND Status=@Status"

                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If

                M_cd.cmd.Parameters.Clear()

                M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                M_cd.cmd.Parameters.AddWithValue("Bil_ID", txt_Bil_ID.Text)
                M_cd.cmd.Parameters.AddWithValue("Status", "ขายฝาก")
                If Combo_Type.Text = "ปรับลด" Then
                    ' The text boxes are subtracted directly and rely on VB's implicit numeric
                    ' conversion. Example: "5000" - "1200" gives 3800.
                    M_cd.cmd.Parameters.AddWithValue("Prd_Price", Txt_Prd_Price.Text - Txt_Prd_Price_Reduction.Text)
                Else
                    M_cd.cmd.Parameters.AddWithValue("Prd_Price", CDbl(Txt_Prd_Price.Text) + CDbl(Txt_Prd_Price_Reduction.Text))
                End If


                If M_cd.cmd.ExecuteNonQuery() = 0 Then
                    M_cd.msg_error("Status ขายฝาก ทำรายการไม่สำเร็จ !", "ผิดพลาด")
                    Exit Sub
                End If


                ' After a successful update the bill list is reloaded first, then the user sees
                ' the success message, the LINE notice is sent, and the print preview opens.
                Jumnum_List_Bil.Select_List_OK(txt_Bil_ID.Text, Frm_main.StatusLbl_Shop_ID.Text)
                M_cd.msg_ok("ดำเนินการสำเร็จ", "สำเร็จ")
                Line_Post_Messege3()
                With frm_Reduction_List

                    ' The Print_Titon setting selects the paper: "2" gives 80mm, and an empty or
                    ' any other value gives A5.
                    If My.Settings.Print_Titon = "" Then
                        .Print_Preview_Reduction(txt_Bil_ID_Re.Text, "A5")
                    ElseIf My.Settings.Print_Titon = "2" Then
                        .Print_Preview_Reduction(txt_Bil_ID_Re.Text, "80mm")
                    Else
                        .Print_Preview_Reduction(txt_Bil_ID_Re.Text, "A5")
                    End If

                End With

                ' The two lists are refreshed only when their forms are showing.
                If frm_Reduction_List.Visible = True Then
                    frm_Reduction_List.Reset_Lisview()
                End If
                If Ad_New_Jumnum.Visible = True Then
                    Ad_New_Jumnum.Reset_Listview()
                End If
            End If

        Else
            Try
                M_cd.connect()
                ' Edit mode matches the sub-row by Level_ID instead of by status. Unlike insert
                ' mode, it sends no LINE message and catches exceptions itself.
                M_cd.Sql = "Update tb_Jumnum_Sub SET Prd_Price=@Prd_Price Where Shop_ID=@Shop_ID AND Bil_ID=@Bil_ID AND Level_ID=@Level_ID"

                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If

                M_cd.cmd.Parameters.Clear()

                M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                M_cd.cmd.Parameters.AddWithValue("Bil_ID", txt_Bil_ID.Text)
                ' The text plus one is evaluated numerically, so a level "3" targets Level_ID 4,
                ' the row after the stored level.
                M_cd.cmd.Parameters.AddWithValue("Level_ID", txt_Count_Level_ID.Text + 1)
                If Combo_Type.Text = "ปรับลด" Then
                    M_cd.cmd.Parameters.AddWithValue("Prd_Price", Txt_Prd_Price.Text - Txt_Prd_Price_Reduction.Text)
                Else
                    M_cd.cmd.Parameters.AddWithValue("Prd_Price", CDbl(Txt_Prd_Price.Text) + CDbl(Txt_Prd_Price_Reduction.Text))
                End If


                If M_cd.cmd.ExecuteNonQuery() = 0 Then
                    M_cd.msg_error("ไม่สามารถทำรายการได้ !", "ผิดพลาด")
                    Exit Sub
                Else

                    Jumnum_List_Bil.Select_List_OK(txt_Bil_ID.Text, Frm_main.StatusLbl_Shop_ID.Text)
                    M_cd.msg_ok("ดำเนินการสำเร็จ", "สำเร็จ")

                    With frm_Reduction_List

                        If My.Settings.Print_Titon = "" Then
                            .Print_Preview_Reduction(txt_Bil_ID_Re.Text, "A5")
                        ElseIf My.Settings.Print_Titon = "2" Then
                            .Print_Preview_Reduction(txt_Bil_ID_Re.Text, "80mm")
                        Else
                            .Print_Preview_Reduction(txt_Bil_ID_Re.Text, "A5")
                        End If

                    End With

                    If frm_Reduction_List.Visible = True Then
                        frm_Reduction_List.Reset_Lisview()
                    End If
                    If Ad_New_Jumnum.Visible = True Then
                        Ad_New_Jumnum.Reset_Listview()
                    End If
                End If


            Catch ex As Exception
                M_cd.msg_error("ไม่สามารถทำรายการได้ ! " & ex.Message, "ผิดพลาด")
                Exit Sub
            End Try


        End If

        Me.Close()
    End Sub
    ''' <summary>
    ''' Clearing the amount and the remark on close means the next opening starts from 0.00. Setting
    ''' the amount also fires TextChanged, which reruns Calculat.
    ''' </summary>
    Private Sub frm_Reduction_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Txt_Prd_Price_Reduction.Text = "0.00"
        Txt_Remark.Text = ""
    End Sub

    ''' <summary>
    ''' Sends a LINE message about the saved reduction. It does so only when there is internet, the
    ''' shop has both Shop_Line_Post and Shop_Line_Post2 set to "1", and a token is stored.
    ''' Otherwise it returns without sending anything.
    ''' </summary>
    Friend Sub Line_Post_Messege3()
        If M_gn.InternetConnecttion = False Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        ' เช็คจะ ส่งไลน์ พอส หรือ เปล่า
        M_cd.Sql = String.Format("select * from tb_Shop Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'")
        Dim DA2 As DataTable = M_cd.cmd_excuteTeDataTable()
        ' Shop_Line_Post is the master switch. Shop_Line_Post2 is checked only after it.
        If DA2.Rows(0).Item("Shop_Line_Post") = "1" Then
            If DA2.Rows(0).Item("Shop_Line_Post2") <> "1" Then
                'ถ้าไม่ติ๊กถูกการรับไลน์การขายฝาก จะ return ออกเลย
                Exit Sub
            End If

            Dim T As String = DA2.Rows(0).Item("Shop_Token_Line")
            Dim Asn As String = DA2.Rows(0).Item("Shop_Name").ToString
            Dim Shop_Userid_Line As String = DA2.Rows(0).Item("Shop_Userid_Line").ToString

            If T = "" Then
                Exit Sub
            End If

            Try
                ' Joins the contract, the reduction, the shop and the customer for this document.
                ' Contract_Number takes Bil_ID3 unless that value is null or empty, in which case
                ' it falls back to Bil_ID2.
                M_cd.Sql = "SELECT format(T2.Re_Date, 'dd MMM yy', 'TH') AS Re_DateTH, T2.Bil_ID_Re,T1.Bil_ID2, COALESCE(NULLIF(T1.Bil_ID3, N''), T1.Bil_ID2) AS Contract_Number, T2.Re_Date, T2.Re_Datetime, T2.Re_Level_id, T2.Re_Price_befor, T2.Re_Price_after, T2.Re_Price_after_ad, T2.Re_Remark, T2.Re_EM_Name, T3.Shop_Name, T3.Shop_Address, T3.Shop_Address2, T3.Shop_Phone, T3.Shop_Tax_ID, T4.Cus_Name_Last, T4.Cus_Address, T4.Cus_Address2, T4.Cus_Phone, T1.Bil_ID, T1.Shop_ID, T1.Prd_IMEI, T1.Prd_Name, T2.Re_Balanch FROM dbo.tb_Jumnum AS T1 INNER JOIN
                         dbo.tb_Reduction AS T2 ON T1.Bil_ID = T2.Bil_ID INNER JOIN
                         dbo.tb_Shop AS T3 ON T1.Shop_ID = T3.Shop_ID INNER JOIN
                         dbo.tb_Customer AS T4 ON T1.Cus_ID = T4.Cus_ID Where T2.Bil_ID_Re='" & txt_Bil_ID_Re.Text & "' AND T1.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
                Dim DA3 As DataTable = M_cd.cmd_excuteTeDataTable()
                Dim T_Re_Level_id As String = DA3.Rows(0).Item("Re_Level_id").ToString
                Dim T_Re_Price_befor As String = CDbl(DA3.Rows(0).Item("Re_Price_befor")).ToString("#,##0.00")
                ' The current type box decides which amount column is shown, matching the column
                ' Btn_OK_Click filled. Example: a reduction of 1200 is shown as "1,200.00".
                Dim T_Re_Price_after As String = CDbl(DA3.Rows(0).Item(If(Combo_Type.Text = "ปรับลด", "Re_Price_after", "Re_Price_after_ad"))).ToString("#,##0.00")
                Dim T_Re_Price_Balanch As String = CDbl(DA3.Rows(0).Item("Re_Balanch")).ToString("#,##0.00")
                ' Builds one multi-line text in this order: type, contract, Thai-format date,
                ' customer, product, device number, level, principal, adjustment, remaining
                ' principal and remark.
                Dim TL As String = String.Format("{0}", Environment.NewLine & "(" & Combo_Type.Text & "เงินต้น)" & Environment.NewLine & "ใบสัญญา : " & DA3.Rows(0).Item("Contract_Number").ToString() & Environment.NewLine & "วันที่ : " & DA3.Rows(0).Item("Re_DateTH").ToString() & Environment.NewLine & "ลูกค้า : " & DA3.Rows(0).Item("Cus_Name_Last").ToString() & Environment.NewLine & "สินค้า : " & DA3.Rows(0).Item("Prd_Name").ToString() & Environment.NewLine & "เลขเครื่อง : " & DA3.Rows(0).Item("Prd_IMEI").ToString() & Environment.NewLine & "ชำระงวดที่ : " & T_Re_Level_id & Environment.NewLine & "เงินต้น : " & T_Re_Price_befor & Environment.NewLine & "ยอดปรับ : " & T_Re_Price_after & Environment.NewLine & "เงินต้นคงเหลือ : " & T_Re_Price_Balanch & Environment.NewLine & "หมายเหตุ : " & DA3.Rows(0).Item("Re_Remark").ToString())

                ' Passes the LINE user ID, the message text and the shop token. The returned
                ' string is kept only in a local variable.
                Dim sendline_M As String = M_gn.line_messaging_api(Shop_Userid_Line, TL, T)
            Catch ex As Exception
                ' A failure here only shows an error. The reduction is already saved by this
                ' point, so nothing is rolled back.
                Cursor.Current = Cursors.Default
                M_cd.msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์ ! " & ex.Message, "ผิดพลาด")
                Exit Sub
            End Try

        End If
    End Sub
    Private Sub Txt_Prd_Price_Reduction_TextChanged(sender As Object, e As EventArgs) Handles Txt_Prd_Price_Reduction.TextChanged
        Calculat()
    End Sub

    Private Sub Combo_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Type.SelectedIndexChanged
        Calculat()
    End Sub
    ''' <summary>
    ''' Example: with a principal of 5,000 and an amount of 1,200, ปรับลด shows 3,800.00 and any
    ''' other type shows 6,200.00. When either box is not numeric, it shows the last M1, which is
    ''' 0.00 before the first valid entry.
    ''' </summary>
    Private Sub Calculat()
        M2 = 0
        M3 = 0
        If IsNumeric(Txt_Prd_Price_Reduction.Text) = True And IsNumeric(Txt_Prd_Price.Text) = True Then
            M1 = Txt_Prd_Price.Text
            M2 = Txt_Prd_Price_Reduction.Text
            If Combo_Type.Text = "ปรับลด" Then
                M3 = M1 - M2
            Else
                M3 = M1 + M2
            End If
            Txt_Balanch.Text = M3.ToString("#,##0.00")
        Else
            Txt_Balanch.Text = M1.ToString("#,##0.00")
        End If
    End Sub

    ''' <summary>
    ''' Rewrites the amount box with M2 in #,##0.00 form. A non-numeric entry therefore becomes
    ''' 0.00, because Calculat has already reset M2 to zero.
    ''' </summary>
    Private Sub Txt_Prd_Price_Reduction_Leave(sender As Object, e As EventArgs) Handles Txt_Prd_Price_Reduction.Leave
        Txt_Prd_Price_Reduction.Text = M2.ToString("#,##0.00")
    End Sub
End Class
