Public Class CompileTests

    Private Shared Function Compile(ByVal form As frmRegTweakage) As String
        Click(form.imgCompile)
        Return form.txtfinished.Text
    End Function

    <Fact>
    Public Sub CompileShowsTheRegTextOfTheTickedTweaks()
        Dim form = OpenForm()
        form.chkEnableCategorisedHeaderInCompileTweaksServicePack2.Checked = True
        form.chkDisableSecurityCenter.Checked = True
        form.chkSetTheInternetExplorerWindowTitle.Checked = True
        form.txtIEWindowTitle.Text = "My Browser"
        Dim text = Compile(form)
        Assert.Equal(New String() {"frmFile"}, Pages(form).Where(Function(p) p.Visible).Select(Function(p) p.Name).ToArray())
        Assert.True(form.imgSaveRegFile.Visible)
        Assert.Equal("Windows Registry Editor Version 5.00" & vbCrLf & vbCrLf &
            "; Service Pack 2" & vbCrLf & vbCrLf &
            "[HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\wscsvc]" & vbCrLf & """Start""=dword:00000004" & vbCrLf & vbCrLf &
            "[HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main]" & vbCrLf & """Window Title""=""My Browser""" & vbCrLf & vbCrLf, text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EachTweakAloneWritesKeysOfTheHiveItsLabelGives()
        Dim hives As New Dictionary(Of String, String) From {
            {"(HKLM)", "HKEY_LOCAL_MACHINE\"}, {"(HKCU)", "HKEY_CURRENT_USER\"}, {"(HKCR)", "HKEY_CLASSES_ROOT\"}, {"(HKU)", "HKEY_USERS\"}}
        Dim form = OpenForm()
        Dim emptyFile = Compile(form)
        Dim pagesDone = {form.frmServicePack2, form.frmServices, form.frmServices2, form.frmInternetExplorer, form.frmInternetExplorer2,
                         form.frmNetworking, form.frmMultimedia, form.frmLogon, form.frmStartupShutdown}
        Dim seen As New HashSet(Of String)
        For Each box In pagesDone.SelectMany(Function(p) TweakBoxes(p))
            box.Checked = True
            Dim written = Compile(form).Substring(emptyFile.Length)
            box.Checked = False
            Dim keys = written.Split({vbCrLf}, StringSplitOptions.None).Where(Function(l) l.StartsWith("[")).ToList()
            Assert.True(keys.Any(), box.Name)
            Dim hive = hives(box.Text.Substring(box.Text.LastIndexOf("("c)))
            Assert.All(keys, Sub(k) Assert.StartsWith(hive, k.TrimStart("["c, "-"c)))
            Assert.True(seen.Add(written), box.Name & " writes the same as another tweak")
        Next
        Assert.Equal(110, seen.Count)
        form.Close()
    End Sub

    <Fact>
    Public Sub HistoryDaysAreWrittenAsTheirNumber()
        Dim form = OpenForm()
        form.chkSetHowLongHistoryIsStored.Checked = True
        For days = 0 To 5
            form.Combo1.Text = form.Combo1.Items(days).ToString()
            Assert.Contains("""DaysToKeep""=dword:0000000" & days & vbCrLf, Compile(form))
        Next
        form.Close()
    End Sub

End Class
