''' <summary>
''' Fills Combo_Division with sorted employee category names and an extra entry for all categories,
''' which is selected by default. The print button passes the heading in Lbl_Title and the chosen
''' division to Fuc_Print_information.
''' </summary>
Public Class frm_Print_information
    Private Sub frm_Print_information_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' The INNER JOIN keeps only categories that have at least one employee, and Distinct lists
        ' each name once.
        Sql = "SELECT Distinct cat.category_name 
            FROM TB_Emproyee AS em
            INNER JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id 
            ORDER BY cat.category_name ASC"
        cmd_excuteComboBoxAndListBox(Combo_Division)
        ' This entry is added after the sorted load, so it sits at the end of the list.
        Combo_Division.Items.Add("ทั้งหมด")
        Combo_Division.Text = "ทั้งหมด"


    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        ' Printing happens only for these four exact headings; any other label text does nothing.
        If Lbl_Title.Text = "หัวข้อการสัมภาษณ์" Then
            Fuc_Print_information("หัวข้อการสัมภาษณ์", Combo_Division.Text)

        ElseIf Lbl_Title.Text = "ความรับผิดชอบต่อหน้าที่" Then
            Fuc_Print_information("ความรับผิดชอบต่อหน้าที่", Combo_Division.Text)

        ElseIf Lbl_Title.Text = "กฎระเบียบของบริษัท" Then
            Fuc_Print_information("กฎระเบียบของบริษัท", Combo_Division.Text)
        ElseIf Lbl_Title.Text = "ผลตอบแทนของพนักงาน" Then
            Fuc_Print_information("ผลตอบแทนของพนักงาน", Combo_Division.Text)
        End If
    End Sub

End Class
