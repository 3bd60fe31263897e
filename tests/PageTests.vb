''' <summary>
''' Checks page navigation and the page buttons by clicking controls through FormDriver, so the
''' form's own handlers run. Picture buttons must show only their page, check-all pairs must tick
''' and clear only their page, hive buttons must only add boxes of their hive, and clicking an entry
''' field must empty it. Each test opens and closes its own form.
''' </summary>
Public Class PageTests

    <Fact>
    Public Sub EachPictureButtonShowsItsPageAndHidesEveryOther()
        Dim form = OpenForm()
        Dim buttons As New Dictionary(Of Control, GroupBox) From {
            {form.imgServicePack2, form.frmServicePack2}, {form.imgServices, form.frmServices},
            {form.imgServicesPage2, form.frmServices2}, {form.imgServicesPage1, form.frmServices},
            {form.imgInternetExplorer, form.frmInternetExplorer}, {form.imgInternetExplorerPage2, form.frmInternetExplorer2},
            {form.imgInternetExplorerPage1, form.frmInternetExplorer}, {form.imgNetworking, form.frmNetworking},
            {form.imgMultimedia, form.frmMultimedia}, {form.imgLogon, form.frmLogon},
            {form.imgStartupShutdown, form.frmStartupShutdown}, {form.imgExplorer, form.frmWindowsExplorer},
            {form.imgExplorerPage2, form.frmWindowsExplorer2}, {form.imgExplorerPage1, form.frmWindowsExplorer},
            {form.imgMyComp, form.frmMyComputer}, {form.imgStartMenuTaskBar, form.frmStartMenuTaskBar},
            {form.imgMenus, form.frmContextMenus}, {form.imgApps, form.frmApplications},
            {form.imgAppsPage2, form.frmApplications2}, {form.imgAppsPage1, form.frmApplications},
            {form.imgDesktop, form.frmDesktop}, {form.imgSecurity, form.frmSecurity}, {form.imgLogo, form.frmMain}}
        For Each pair In buttons
            Click(pair.Key)
            ' VisiblePages lists every visible page, so a one-name array proves the click also hid
            ' all the others; the page-1 buttons lead back to the first page of their category.
            Assert.Equal(New String() {pair.Value.Name}, VisiblePages(form))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub CheckAllTicksExactlyItsPageAndUnCheckAllClearsIt()
        Dim form = OpenForm()
        Dim all = Pages(form).SelectMany(Function(p) TweakBoxes(p)).ToList()
        For Each page In Pages(form).Where(Function(p) TweakBoxes(p).Any())
            ' EndsWith("CheckAll") also matches the UnCheckAll button, hence the exclusion; Single
            ' fails unless a page has exactly one of each.
            Dim checkAll = page.Controls.Cast(Of Control)().Single(Function(c) c.Name.EndsWith("CheckAll") AndAlso Not c.Name.EndsWith("UnCheckAll"))
            Dim unCheckAll = page.Controls.Cast(Of Control)().Single(Function(c) c.Name.EndsWith("UnCheckAll"))
            Click(checkAll)
            ' Comparing against the ticked boxes of every page proves nothing outside this page
            ' was ticked. This relies on every box being clear when the form loads and after the
            ' previous page's UnCheckAll.
            Assert.Equal(TweakBoxes(page).Select(Function(b) b.Name).OrderBy(Function(n) n), all.Where(Function(b) b.Checked).Select(Function(b) b.Name).OrderBy(Function(n) n))
            Click(unCheckAll)
            Assert.Empty(all.Where(Function(b) b.Checked).Select(Function(b) b.Name))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub HiveButtonsTickTheirHiveOnlyAndClearNothing()
        Dim form = OpenForm()
        For Each page In Pages(form)
            Dim boxes = TweakBoxes(page)
            For Each hiveButton In page.Controls.Cast(Of Control)().Where(Function(c) c.Name.Contains("CheckHK"))
                ' Five characters past the start of "CheckHK" lands on "HK": for a name such as
                ' xCheckHKLM, IndexOf gives 1, Substring(6) gives HKLM, and hive becomes (HKLM).
                Dim hive = "(" & hiveButton.Name.Substring(hiveButton.Name.IndexOf("CheckHK") + 5) & ")"
                For i = 0 To boxes.Count - 1
                    ' Even-indexed boxes start ticked and odd ones clear, so the check below sees
                    ' both that ticked boxes stay ticked and that only boxes whose text ends in
                    ' the hive get ticked.
                    boxes(i).Checked = (i Mod 2 = 0)
                Next
                Dim before = boxes.Select(Function(b) b.Checked).ToArray()
                Click(hiveButton)
                For i = 0 To boxes.Count - 1
                    Assert.True(boxes(i).Checked = (before(i) OrElse boxes(i).Text.EndsWith(hive)), hiveButton.Name & ": " & boxes(i).Name)
                Next
            Next
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub ClickingAnEntryFieldClearsItsPrompt()
        Dim form = OpenForm()
        Dim fields = EntryFields(form)
        ' A fixed count keeps the loop from passing when no fields are found.
        Assert.Equal(20, fields.Count)
        For Each field In fields
            Click(field)
            Assert.True(field.Text = "", field.Name)
        Next
        form.Close()
    End Sub

End Class
