' Drives the form as a user does: shows it, clicks controls through their own Click event and
' answers the modal windows that a click opens.

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module FormDriver

    ''' <summary>A new form, shown so that its Load handler has run.</summary>
    Function OpenForm() As frmRegTweakage
        Dim form As New frmRegTweakage()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Raises the control's Click through its protected OnClick, so the Handles wiring runs.</summary>
    Sub Click(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Clicks target while a timer answers the modal windows it opens, one answer a window, in
    ''' order. An answer is the text of the button to press, or "button|file name" to type that
    ''' name into the file box first. Returns the texts the windows hold, so a message can be read.
    ''' </summary>
    Function ClickAndAnswer(ByVal target As Control, ByVal ParamArray answers() As String) As String
        Dim shown As New List(Of String)
        Dim answered As New List(Of Form)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                For Each window As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    If Not window.Modal OrElse answered.Contains(window) Then Continue For
                    answered.Add(window)
                    If answered.Count = answers.Length Then timer.Stop()
                    Dim answer = answers(answered.Count - 1).Split("|"c)
                    Dim controls = AllControls(window)
                    shown.AddRange(window.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(window))))
                    If answer.Length > 1 Then
                        controls.OfType(Of ComboBox)().First(Function(c) c.Visible AndAlso c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = answer(1)
                    End If
                    controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = answer(0)).PerformClick()
                    Exit For
                Next
            End Sub
        timer.Start()
        Click(target)
        timer.Dispose()
        Return String.Join(" ", shown)
    End Function

    Function AllControls(ByVal parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each child As Control In parent.Controls
            found.Add(child)
            found.AddRange(AllControls(child))
        Next
        Return found
    End Function

    ''' <summary>The tweak boxes of a page, its category header left out.</summary>
    Function TweakBoxes(ByVal page As GroupBox) As List(Of CheckBox)
        Return page.Controls.OfType(Of CheckBox)().Where(Function(c) Not c.Name.Contains("CategorisedHeader")).ToList()
    End Function

    Function Pages(ByVal form As frmRegTweakage) As List(Of GroupBox)
        Return form.Controls.OfType(Of GroupBox)().ToList()
    End Function

    ''' <summary>The entry fields of the tweak pages; the texts of the main and file pages left out.</summary>
    Function EntryFields(ByVal form As frmRegTweakage) As List(Of TextBox)
        Return Pages(form).Where(Function(p) p IsNot form.frmMain AndAlso p IsNot form.frmFile).SelectMany(Function(p) p.Controls.OfType(Of TextBox)()).ToList()
    End Function

    Function VisiblePages(ByVal form As frmRegTweakage) As String()
        Return Pages(form).Where(Function(p) p.Visible).Select(Function(p) p.Name).ToArray()
    End Function

End Module
