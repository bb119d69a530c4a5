<Collection("App")>
Public Class MainTests
    Public Sub New(app As AppFixture)
        Ui.CloseDialogs()
    End Sub

    <Fact>
    Public Sub Menu_element_opens_its_screen_as_a_tab_of_the_main_window()
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_budget.Expanded = True)
        Ui.ClickElement(main, main.btn_manage_project)
        Dim list = Ui.WaitFor(Of frm_Project_List)()
        Assert.Same(main, Ui.Run(Function() list.MdiParent))
    End Sub
End Class
