' Drives the form as a user does: shows it, clicks controls through their own Click event and
' answers the modal dialogs that a click opens.
Imports System.Reflection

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
    ''' Clicks target while a timer answers the first modal window it opens: with a file name the
    ''' file box gets that name and the named button is pressed. Returns the texts of the labels
    ''' the window showed, so a message box can be read.
    ''' </summary>
    Function ClickAndAnswer(ByVal target As Control, ByVal buttonText As String, Optional ByVal fileName As String = Nothing) As String
        Dim shown As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                For Each window As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    If Not window.Modal Then Continue For
                    timer.Stop()
                    Dim controls = AllControls(window)
                    shown = String.Join(" ", controls.Where(Function(c) TypeOf c Is Label OrElse TypeOf c Is Button).Select(Function(c) c.Text))
                    If fileName IsNot Nothing Then
                        controls.OfType(Of ComboBox)().First(Function(c) c.Visible AndAlso c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = fileName
                    End If
                    Dim button = controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = buttonText)
                    If button IsNot Nothing Then button.PerformClick() Else window.Close()
                    Exit For
                Next
            End Sub
        timer.Start()
        Click(target)
        timer.Dispose()
        Return shown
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

End Module
