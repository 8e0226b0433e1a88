' All tests sit in one class, so xunit runs them one after another on the display.
Public Class DialogTests

    ''' <summary>
    ''' Each folder gets a distinct value, so a value that lands in the wrong box makes an assertion
    ''' fail.
    ''' </summary>
    Private Shared Function Open() As DtxUpdatesIniFix.dlgDTXRegMissing
        Return New DtxUpdatesIniFix.dlgDTXRegMissing(PATH:="/data", EXEPATH:="/prog", DOCPATH:="/doc", TUTORPATH:="/tutor")
    End Function

    Private Shared Function Box(dlg As Form, name As String) As Control
        ' Find with True also searches nested containers; indexing the result throws if no control
        ' has that name.
        Return dlg.Controls.Find(name, True)(0)
    End Function

    ' Runs action from the message loop of whatever modal dialog is open by then.
    Private Shared Sub Later(action As Action)
        ' The WinForms timer ticks on the UI thread, so it still fires while a modal loop is
        ' running; stopping it first makes the action run once.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               action()
                           End Sub
        t.Start()
    End Sub

    ' Presses a button of the folder browser, the form opened last.
    Private Shared Sub PressInBrowser(buttonText As String)
        For Each c As Control In Application.OpenForms(Application.OpenForms.Count - 1).Controls
            ' A control whose caption matches but is not a button would make the cast throw.
            If c.Text = buttonText Then CType(c, Button).PerformClick()
        Next
    End Sub

    ' Hands a key press to the focused control as the message loop does.
    Private Shared Sub Key(dlg As Form, k As Keys)
        Dim c = dlg.ActiveControl
        ' &H100 is WM_KEYDOWN; PreProcessMessage sends the key through the form's dialog-key
        ' handling, so Enter and Escape can reach the form's accept and cancel handling.
        c.PreProcessMessage(Message.Create(c.Handle, &H100, New IntPtr(k), IntPtr.Zero))
    End Sub

    <Fact>
    Public Sub OpenShowsEachFolderInItsOwnBoxAsGiven()
        Using dlg = Open()
            Assert.Equal("/prog", Box(dlg, "txtEXEPATH").Text)
            Assert.Equal("/data", Box(dlg, "txtPATH").Text)
            Assert.Equal("/doc", Box(dlg, "txtDOCPATH").Text)
            Assert.Equal("/tutor", Box(dlg, "txtTUTORPATH").Text)
        End Using
    End Sub

    <Fact>
    Public Sub BrowseFillsOnlyItsOwnBoxAndCancelKeepsWhatIsTyped()
        Dim root = Path.Combine(Path.GetTempPath(), "dtx-browse")
        Using dlg = Open()
            dlg.Show()
            Dim names = {"EXEPATH", "PATH", "DOCPATH", "TUTORPATH"}
            For Each name In names
                Dim folder = Directory.CreateDirectory(Path.Combine(root, name)).FullName
                ' Snapshot of all four boxes before browsing, so the check below proves that only
                ' the named box changed.
                Dim before = names.ToDictionary(Function(n) n, Function(n) Box(dlg, "txt" & n).Text)
                ' Reads a non-public property whose name is built from the folder name, for
                ' example "fbdDOCPATHbrowser" for DOCPATH; the folder is preselected on it.
                Dim fbd = CType(dlg.GetType().GetProperty("fbd" & name & "browser", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg), FolderBrowserDialog)
                fbd.SelectedPath = folder
                ' Must be scheduled before the click, because PerformClick blocks inside the
                ' browser's modal loop until OK is pressed.
                Later(Sub() PressInBrowser("OK"))
                CType(Box(dlg, "btn" & name & "browse"), Button).PerformClick()
                For Each other In before.Keys
                    ' The chosen box gets the folder with a trailing backslash, for example
                    ' "...\dtx-browse\PATH\".
                    Assert.Equal(If(other = name, folder & "\", before(other)), Box(dlg, "txt" & other).Text)
                Next

                Box(dlg, "txt" & name).Text = "typed"
                fbd.SelectedPath = root
                Later(Sub() PressInBrowser("Cancel"))
                CType(Box(dlg, "btn" & name & "browse"), Button).PerformClick()
                ' Cancel must leave the typed text in the box, not restore the old value or put in
                ' the preselected root.
                Assert.Equal("typed", Box(dlg, "txt" & name).Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub OkByButtonOrEnterReturnsOkAndTheBoxesAsLeft()
        Using dlg = Open()
            Later(Sub()
                      Box(dlg, "txtDOCPATH").Text = "/typed"
                      Key(dlg, Keys.Enter)
                  End Sub)
            ' Enter is pressed after the text change inside the modal loop, so the result and the
            ' box show what was edited.
            Assert.Equal(DialogResult.OK, dlg.ShowDialog())
            Assert.Equal("/typed", Box(dlg, "txtDOCPATH").Text)
            Assert.Equal("/data", Box(dlg, "txtPATH").Text)

            ' A form closed from ShowDialog is hidden rather than disposed, so the same instance
            ' can be shown again.
            Later(Sub() CType(Box(dlg, "OK_Button"), Button).PerformClick())
            Assert.Equal(DialogResult.OK, dlg.ShowDialog())
        End Using
    End Sub

    <Fact>
    Public Sub CancelByButtonOrEscReturnsCancel()
        Using dlg = Open()
            Later(Sub() CType(Box(dlg, "Cancel_Button"), Button).PerformClick())
            Assert.Equal(DialogResult.Cancel, dlg.ShowDialog())

            Later(Sub() Key(dlg, Keys.Escape))
            Assert.Equal(DialogResult.Cancel, dlg.ShowDialog())
        End Using
    End Sub

    <Fact>
    Public Sub AddBackslashLeavesAFolderThatEndsInOneAsItIs()
        Using dlg = Open()
            Dim addBackslash = dlg.GetType().GetMethod("addBackslash", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' A folder that already ends in a backslash must not get a second one.
            Assert.Equal("C:\Data\", addBackslash.Invoke(dlg, {"C:\Data\"}))
        End Using
    End Sub

End Class
