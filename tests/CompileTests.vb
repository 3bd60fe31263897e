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
        Assert.Equal(New String() {"frmFile"}, VisiblePages(form))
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
        Dim seen As New HashSet(Of String)
        For Each box In Pages(form).SelectMany(Function(p) TweakBoxes(p))
            box.Checked = True
            Dim written = Compile(form).Substring(emptyFile.Length)
            box.Checked = False
            Dim keys = written.Split({vbCrLf}, StringSplitOptions.None).Where(Function(l) l.StartsWith("[")).ToList()
            Assert.True(keys.Any(), box.Name)
            Dim hive = hives(box.Text.Substring(box.Text.LastIndexOf("("c)))
            Assert.All(keys, Sub(k) Assert.StartsWith(hive, k.TrimStart("["c, "-"c)))
            Assert.True(seen.Add(written), box.Name & " writes the same as another tweak")
        Next
        Assert.Equal(227, seen.Count)
        form.Close()
    End Sub

    <Fact>
    Public Sub SecondHalfWritesItsHeaderAndTheSelectedValue()
        Dim form = OpenForm()
        form.chkEnableCategorisedHeaderInCompileTweaksDesktop.Checked = True
        form.chkShowWindowsVersionOnDesktop.Checked = True
        form.chkEnableCPUL2Cache.Checked = True
        form.L2CacheCombo.Text = "512KB"
        Assert.Equal("Windows Registry Editor Version 5.00" & vbCrLf & vbCrLf &
            "[HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management]" & vbCrLf & """SecondLevelDataCache""=dword:00000200" & vbCrLf & vbCrLf &
            "; Desktop" & vbCrLf & vbCrLf &
            "[HKEY_CURRENT_USER\Control Panel\Desktop]" & vbCrLf & """PaintDesktopVersion""=dword:00000001" & vbCrLf & vbCrLf, Compile(form))
        form.Close()
    End Sub

    <Fact>
    Public Sub SelectedValuesAreWrittenByTheirRules()
        Dim form = OpenForm()
        Dim rules As New List(Of Tuple(Of CheckBox, ComboBox, String())) From {
            Tuple.Create(form.chkSetHowLongHistoryIsStored, form.Combo1, {"""DaysToKeep""=dword:00000000", """DaysToKeep""=dword:00000001", """DaysToKeep""=dword:00000002", """DaysToKeep""=dword:00000003", """DaysToKeep""=dword:00000004", """DaysToKeep""=dword:00000005"}),
            Tuple.Create(form.chkSetSpaceRecycleBinUses, form.Combo2, Enumerable.Range(1, 10).Select(Function(n) """Percent""=dword:" & Hex(n).PadLeft(8, "0"c)).ToArray()),
            Tuple.Create(form.chkSetPowerScheme, form.PowerComboBox, Enumerable.Range(0, 6).Select(Function(n) """CurrentPowerPolicy""=""" & n & """").ToArray()),
            Tuple.Create(form.chkSetKeyboardLayout, form.KeyboardCombo, {"""1""=""00000409""", """1""=""00000809""", """1""=""00001809""", """1""=""00001009"""}),
            Tuple.Create(form.chkEnableCPUL2Cache, form.L2CacheCombo, {"""SecondLevelDataCache""=dword:00000100", """SecondLevelDataCache""=dword:00000200", """SecondLevelDataCache""=dword:00000400"})}
        For Each rule In rules
            rule.Item1.Checked = True
            Assert.Equal(rule.Item3.Length, rule.Item2.Items.Count)
            For i = 0 To rule.Item3.Length - 1
                rule.Item2.Text = rule.Item2.Items(i).ToString()
                Assert.Contains(rule.Item3(i) & vbCrLf, Compile(form))
            Next
            rule.Item1.Checked = False
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub SaveWritesTheCompiledTextToThePickedFileAndACancelledSaveWritesNothing()
        Dim form = OpenForm()
        form.chkDisableRightClick.Checked = True
        Dim text = Compile(form)
        Dim saved As New List(Of String)
        For Each extension In {".reg", ".inf"}
            saved.Add(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & extension))
            ClickAndAnswer(form.imgSaveRegFile, "Save|" & saved.Last())
            Assert.Equal(text & vbCrLf, File.ReadAllText(saved.Last()))
        Next
        form.chkDisableFolderOptions.Checked = True
        Compile(form)
        ClickAndAnswer(form.imgSaveRegFile, "Cancel")
        Assert.Equal(text & vbCrLf, File.ReadAllText(saved.Last()))
        saved.ForEach(AddressOf File.Delete)
        form.Close()
    End Sub

End Class
