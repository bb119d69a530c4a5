' Collects the details for a new car record and fills its pick lists from the database. On load it
' fills the year, fuel-type and status lists and shows or hides the transport panel based on the
' current user's Chk_5 value. Picking a brand loads that brand's models, picking a model loads
' colors for the same brand, and each choice moves focus on through color and year to the customer
' ID field. Buttons open picker dialogs, and the model and color pickers get their rows here,
' filtered by the current brand. Every query goes through the shared M_cn object, so its Sql must
' be set just before each execute call.
Partial Public Class frm_Ad_New_Car
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frm_Ad_New_Car_Load(sender As Object, e As EventArgs)


        M_cn.Sql = "select Car_Year from tb_Car Group By Car_Year Order By Car_Year DESC"
        M_cn.cmd_excuteComboBoxAndListBox(Comb_Car_New_Year)

        ' The username comes from the main form's status label, and its single quotes are doubled
        ' so that a name containing an apostrophe stays inside the SQL string literal.
        M_cn.Sql = "select Chk_5 from tb_User_Account where Username='" & Frm_main.StatusLabel_Username.Text.Replace("'", "''") & "'"
        Dim CheckRights As Double = m_cn.cmd_excuteScalar

        ' A Chk_5 value of 0 shows the transport panel, and any other value hides it.
        If CheckRights = 0 Then
            Panel_Transport.Visible = True
        Else
            Panel_Transport.Visible = False
        End If

        ' Any error while loading fuel types is shown to the user. The fuel list stays unfilled and the
        ' rest of the form still loads.
        Try
            ' Only products in the product group named by this literal are offered as fuel types.
            M_cn.Sql = "select Prd_Name from tb_Product Where Prd_Grp_Name='น้ำมันเชื้อเพลิง'"
            M_cn.cmd_excuteComboBoxAndListBox(Comb_Car_Type_Fuel)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

        Txt_Status.Items.Clear()
        ' Distinct makes each status in use in tb_Car appear once in the list.
        M_cn.Sql = "select Distinct Car_Status from tb_Car"
        M_cn.cmd_excuteComboBoxAndListBox(Txt_Status)

    End Sub


    Private Sub Comb_Car_New_Brand_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_Car_New_Brand.SelectedIndexChanged
        M_cn.Sql = "select Car_Model from tb_Car_Model where Car_Bran='" & Comb_Car_New_Brand.Text.Replace("'", "''") & "'"
        M_cn.cmd_excuteComboBoxAndListBox(Comb_Car_New_Model)
        Comb_Car_New_Model.Focus()
    End Sub

    Private Sub Comb_Car_New_Model_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_Car_New_Model.SelectedIndexChanged
        ' Colors are filtered by the selected brand, not by the model, so changing the model
        ' within one brand reloads the same colors.
        M_cn.Sql = "select Car_Color from tb_Car_Color where Car_Bran='" & Comb_Car_New_Brand.Text.Replace("'", "''") & "'"
        M_cn.cmd_excuteComboBoxAndListBox(Comb_Car_New_Color)
        Comb_Car_New_Color.Focus()

    End Sub

    ''' <summary>
    ''' Each selection moves focus to the next field, in the order brand, model, color, year, then
    ''' customer ID.
    ''' </summary>
    Private Sub Comb_Car_New_Color_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_Car_New_Color.SelectedIndexChanged
        Comb_Car_New_Year.Focus()
    End Sub

    Private Sub Comb_Car_New_Year_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_Car_New_Year.SelectedIndexChanged
        txt_Cus_New_ID.Focus()
    End Sub



    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        M_gn.PlaySoundEffect_Click()
        frm_Car_Select_Brand.ShowDialog()
    End Sub

    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        M_gn.PlaySoundEffect_Click()
        With frm_Car_Select_Model
            ' An empty brand lists every model, and a chosen brand lists only that brand's models.
            If Comb_Car_New_Brand.Text = "" Then
                M_cn.Sql = "select * from tb_Car_Model"
            Else
                M_cn.Sql = "select * from tb_Car_Model where Car_Bran= '" & Comb_Car_New_Brand.Text.Replace("'", "''") & "'"
            End If

            Dim dt1 As DataTable = M_cn.cmd_excuteTeDataTable
            .ListView1.Items.Clear()
            For i = 0 To dt1.Rows.Count - 1
                ' The array has six slots, but only the first three are filled: a running row
                ' number starting at 1, the brand and the model.
                Dim arr1(5) As String
                arr1(0) = .ListView1.Items.Count + 1
                arr1(1) = dt1.Rows(i)("Car_Bran")
                arr1(2) = dt1.Rows(i)("Car_Model")
                Dim LvItem As New ListViewItem(arr1)
                .ListView1.Items.Add(LvItem)
            Next

            ' Rows are striped in pairs. With 5 items, i takes the values 0 and 2, so rows 0 and 2
            ' are white and rows 1 and 3 are yellow. Row 4 keeps its default color. With 0 or 1
            ' items the loop does not run.
            For i = 0 To .ListView1.Items.Count - 2 Step 2
                .ListView1.Items.Item(i).BackColor = Color.White
                .ListView1.Items.Item(i + 1).BackColor = Color.LightYellow

            Next
            ' The dialog opens only after its list is filled, and this call waits until the dialog
            ' closes.
            .ShowDialog()
        End With

    End Sub

    Private Sub txt_Cus_New_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_Cus_New_ID.ButtonClick

        M_gn.PlaySoundEffect_Click()
        frm_Car_Select_Cus.ShowDialog()


    End Sub

    ''' <summary>
    ''' This button and the customer ID field's button open the same customer picker.
    ''' </summary>
    Private Sub Btn_Ad_customer_Click(sender As Object, e As EventArgs) Handles Btn_Ad_customer.Click
        M_gn.PlaySoundEffect_Click()
        frm_Car_Select_Cus.ShowDialog()
    End Sub

    Private Sub CheckButton3_Click(sender As Object, e As EventArgs) Handles CheckButton3.Click
        M_gn.PlaySoundEffect_Click()
        With frm_Car_Select_Color
            ' Works the same way as the model picker, but with color rows from tb_Car_Color.
            If Comb_Car_New_Brand.Text = "" Then
                M_cn.Sql = "select * from tb_Car_Color"
            Else
                M_cn.Sql = "select * from tb_Car_Color where Car_Bran= '" & Comb_Car_New_Brand.Text.Replace("'", "''") & "'"
            End If

            Dim dt1 As DataTable = M_cn.cmd_excuteTeDataTable
            .ListView1.Items.Clear()
            For i = 0 To dt1.Rows.Count - 1
                Dim arr1(5) As String
                arr1(0) = .ListView1.Items.Count + 1
                arr1(1) = dt1.Rows(i)("Car_Bran")
                arr1(2) = dt1.Rows(i)("Car_Color")
                Dim LvItem As New ListViewItem(arr1)
                .ListView1.Items.Add(LvItem)
            Next

            For i = 0 To .ListView1.Items.Count - 2 Step 2
                .ListView1.Items.Item(i).BackColor = Color.White
                .ListView1.Items.Item(i + 1).BackColor = Color.LightYellow

            Next
            .ShowDialog()
        End With

    End Sub


End Class
