''' <summary>
''' Round-trips the form's fields through a saved profile file and checks that loading bad files is
''' rejected. Fields and State list check boxes, combo boxes and entry text boxes in control order,
''' so two forms line up field for field and their states compare as name=value strings. File boxes
''' and message boxes are answered through ClickAndAnswer.
''' </summary>
Public Class SettingsTests

    Private Shared Function Fields(ByVal form As frmRegTweakage) As List(Of Control)
        Dim entries = EntryFields(form)
        Return AllControls(form).Where(Function(c) TypeOf c Is CheckBox OrElse (TypeOf c Is TextBox AndAlso entries.Contains(c)) OrElse TypeOf c Is ComboBox).ToList()
    End Function

    Private Shared Function State(ByVal form As frmRegTweakage) As String()
        Return Fields(form).Select(Function(c) c.Name & "=" & If(TypeOf c Is CheckBox, CType(c, CheckBox).Checked.ToString(), c.Text)).ToArray()
    End Function

    <Fact>
    Public Sub SavedProfileLoadsBackFieldForFieldWithThePasswordHiddenAndACancelledSaveOrLoadChangesNothing()
        Dim profile = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".rt03")
        Dim saver = OpenForm()
        Dim i = 0
        ' Each field gets a value tied to its position: every third check box ticked, the third
        ' combo item, or numbered text with a non-ASCII letter. A shifted or mis-encoded load
        ' therefore cannot match.
        For Each field In Fields(saver)
            i += 1
            If TypeOf field Is CheckBox Then
                CType(field, CheckBox).Checked = (i Mod 3 = 0)
            ElseIf TypeOf field Is ComboBox Then
                field.Text = CType(field, ComboBox).Items(2).ToString()
            Else
                field.Text = "Entry " & i & " é"
            End If
        Next
        saver.txtPassword.Text = "Password of the account"
        ClickAndAnswer(saver.imgSaveSettings, "Save|" & profile)
        ' The password's text must not appear anywhere in the saved file.
        Assert.DoesNotContain(saver.txtPassword.Text, File.ReadAllText(profile))

        Dim loader = OpenForm()
        ' Zip pairs fields by position, which holds because both forms list their controls in the
        ' same order. Every loader field is set unlike its saver field, so the empty intersection
        ' below proves the load must change each one.
        For Each pair In Fields(saver).Zip(Fields(loader), Function(a, b) New With {a, b})
            If TypeOf pair.b Is CheckBox Then
                CType(pair.b, CheckBox).Checked = Not CType(pair.a, CheckBox).Checked
            Else
                pair.b.Text = "Other"
            End If
        Next
        Assert.Empty(State(saver).Intersect(State(loader)))
        ClickAndAnswer(loader.imgLoadSettings, "Open|" & profile)
        Assert.Equal(State(saver), State(loader))
        loader.chkDisableRightClick.Checked = Not loader.chkDisableRightClick.Checked
        Dim changed = State(loader)
        ClickAndAnswer(loader.imgLoadSettings, "Cancel")
        Assert.Equal(changed, State(loader))

        Dim cancelled = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".rt03")
        ClickAndAnswer(saver.imgSaveSettings, "Cancel|" & cancelled)
        Assert.False(File.Exists(cancelled))
        File.Delete(profile)
        saver.Close()
        loader.Close()
    End Sub

    <Fact>
    Public Sub LoadingAFileThatIsNoProfileSaysInvalidFileAndClearsEveryBox()
        Dim tooShort = New Byte() {1, 1, 1, 1, 1}
        ' Two byte contents, five and 56 bytes long, which the load must reject.
        Dim endsMidString = Enumerable.Repeat(CByte(1), 52).Concat(New Byte() {40, 65, 66, 67}).ToArray()
        For Each content In {tooShort, endsMidString}
            Dim notAProfile = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".rt03")
            File.WriteAllBytes(notAProfile, content)
            Dim form = OpenForm()
            ' Ticking every box first makes the final check prove that the failed load cleared
            ' them.
            For Each box In AllControls(form).OfType(Of CheckBox)()
                box.Checked = True
            Next
            ' Two answers: one for the file box, then one for the message box. The returned texts
            ' carry the message.
            Dim message = ClickAndAnswer(form.imgLoadSettings, "Open|" & notAProfile, "OK")
            File.Delete(notAProfile)
            Assert.Contains("Invalid File", message)
            Assert.Empty(AllControls(form).OfType(Of CheckBox)().Where(Function(b) b.Checked).Select(Function(b) b.Name))
            form.Close()
        Next
    End Sub

End Class
