''' <summary>
''' Each test drives frmMain as its user does: the form is shown, its text boxes filled and its
''' buttons clicked, and the control's list and the status label are read.
''' </summary>
Public Class FormTests

    Private Shared Function Entries(frm As frmMain) As String()

        ' Each item is held as an Object, so ToString turns it into text and the result is an
        ' array that Assert.Equal can compare element by element.
        Return frm.YLCMain.lbList.Items.Cast(Of Object).Select(Function(o) o.ToString).ToArray

    End Function

    ''' <summary>
    ''' Shows the form and imports the comma-separated values, as the Import Data button does.
    ''' </summary>
    Private Shared Function ShowForm(strImport As String, Optional intSelected As Integer = -1) As frmMain

        Dim frm As New frmMain
        frm.Show()

        ' Passing Nothing skips the import, so the list starts empty; an empty string is still
        ' imported and adds one empty entry, as the Import test shows.
        If strImport IsNot Nothing Then

            frm.txtImport.Text = strImport
            frm.btnImport.PerformClick()

        End If

        ' The default of -1 clears any selection the import left, so each test starts from a known
        ' selection.
        frm.YLCMain.lbList.SelectedIndex = intSelected
        Return frm

    End Function

    <Fact>
    Public Sub Start_ShowsCaptionInBlackEmptyListAndReady()

        Using frm = ShowForm(Nothing)

            Assert.Equal("Sample List", frm.YLCMain.gbList.Text)
            ' ARGB values are compared because Color equality also weighs the colour's name, and a
            ' named colour differs from the same colour read back from ForeColor.
            Assert.Equal(Color.Black.ToArgb, frm.YLCMain.gbList.ForeColor.ToArgb)
            Assert.Empty(Entries(frm))
            Assert.Equal("SELNETOR List Control Sample Form Ready", frm.tsslMain.Text)

        End Using

    End Sub

    <Fact>
    Public Sub GroupBoxText_SetsCaption()

        Using frm = ShowForm(Nothing)

            frm.txtGB.Text = "My List"
            frm.btnGBText.PerformClick()
            Assert.Equal("My List", frm.YLCMain.gbList.Text)

        End Using

    End Sub

    <Theory>
    <InlineData(DialogResult.OK, "Red")>
    <InlineData(DialogResult.Cancel, "Black")>
    Public Sub GroupBoxColour_ChangesOnOkOnly(result As DialogResult, strExpected As String)

        Using frm = ShowForm(Nothing), tmrClose As New Timer With {.Interval = 200}

            ' The colour dialog is modal: the timer closes it with the button the user would click.
            AddHandler tmrClose.Tick,
                Sub()
                    ' The dialog is taken to be the last open form that is not the test form;
                    ' until it appears, the tick returns and tries again 200 ms later.
                    Dim dlg = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f IsNot frm)
                    If dlg Is Nothing Then Return
                    ' The timer is stopped first so that it cannot act on a later form once this
                    ' dialog has closed.
                    tmrClose.Stop()
                    dlg.DialogResult = result
                End Sub
            ' The dialog is preset to red, so OK should give red while Cancel leaves the black
            ' starting colour, as the theory's two cases expect.
            frm.cdGB.Color = Color.Red
            tmrClose.Start()
            frm.btnCDGB.PerformClick()
            Assert.Equal(Color.FromName(strExpected).ToArgb, frm.YLCMain.gbList.ForeColor.ToArgb)

        End Using

    End Sub

    <Fact>
    Public Sub NextAndPrevious_MoveOneEntryAndStopAtTheEnds()

        Using frm = ShowForm("a,b,c")

            ' From no selection (-1), the first step selects entry 0.
            frm.btnIncrement.PerformClick()
            Assert.Equal(0, frm.YLCMain.lbList.SelectedIndex)
            frm.btnIncrement.PerformClick()
            Assert.Equal(1, frm.YLCMain.lbList.SelectedIndex)
            ' From index 1, the first step reaches 0; the second is refused because SelectedIndex
            ' > 0 no longer holds.
            frm.btnDecrement.PerformClick()
            frm.btnDecrement.PerformClick()
            Assert.Equal(0, frm.YLCMain.lbList.SelectedIndex)
            frm.YLCMain.lbList.SelectedIndex = 2
            ' At index 2 of three entries, 2 < 2 fails, so the selection stays on the last entry.
            frm.btnIncrement.PerformClick()
            Assert.Equal(2, frm.YLCMain.lbList.SelectedIndex)

        End Using

        Using frm = ShowForm(Nothing)

            ' On an empty list, -1 < -1 fails, so nothing becomes selected.
            frm.btnIncrement.PerformClick()
            Assert.Equal(-1, frm.YLCMain.lbList.SelectedIndex)

        End Using

    End Sub

    <Fact>
    Public Sub GetSelected_ShowsTextOrEmptyWhenNoneSelected()

        Using frm = ShowForm("a,b", 1)

            frm.btnGetSelected.PerformClick()
            Assert.Equal("b", frm.txtGetCurret.Text)
            frm.YLCMain.lbList.SelectedIndex = -1
            frm.btnGetSelected.PerformClick()
            Assert.Equal("", frm.txtGetCurret.Text)

        End Using

    End Sub

    <Fact>
    Public Sub SetSelected_ChangesSelectedEntryOnly()

        Using frm = ShowForm("a,b", 1)

            frm.txtSetCurret.Text = "X"
            frm.btnSetCurrent.PerformClick()
            Assert.Equal({"a", "X"}, Entries(frm))
            Assert.Equal(1, frm.YLCMain.lbList.SelectedIndex)
            ' With no selection, SetSelectedValue changes nothing, so "Y" must not appear.
            frm.YLCMain.lbList.SelectedIndex = -1
            frm.txtSetCurret.Text = "Y"
            frm.btnSetCurrent.PerformClick()
            Assert.Equal({"a", "X"}, Entries(frm))

        End Using

    End Sub

    <Fact>
    Public Sub DeleteSelected_RemovesEntryAndFiresEvent()

        Using frm = ShowForm("a,b,c", 1)

            frm.btnDeleteSelected.PerformClick()
            Assert.Equal({"a", "c"}, Entries(frm))
            Assert.Equal("DeleteComplete event fired", frm.tsslMain.Text)

        End Using

        Using frm = ShowForm("a,b")

            ' With nothing selected, Delete passes -1 to RemoveAt, which removes nothing and
            ' raises no event, so the label still shows the import's message.
            frm.btnDeleteSelected.PerformClick()
            Assert.Equal({"a", "b"}, Entries(frm))
            Assert.Equal("ImportDataComplete event fired", frm.tsslMain.Text)

        End Using

    End Sub

    <Fact>
    Public Sub Replace_ChangesFirstEqualEntryOnly()

        Using frm = ShowForm("a,b,a")

            frm.txtCurrentValue.Text = "a"
            frm.txtNewValue.Text = "Z"
            frm.btnReplace.PerformClick()
            ' IndexOf finds index 0 first, so the second "a" at index 2 is untouched.
            Assert.Equal({"Z", "b", "a"}, Entries(frm))
            frm.txtCurrentValue.Text = "q"
            ' "q" is not in the list; IndexOf gives -1 and the list is left as it was.
            frm.btnReplace.PerformClick()
            Assert.Equal({"Z", "b", "a"}, Entries(frm))

        End Using

    End Sub

    <Fact>
    Public Sub Import_AddsEachPieceAsItIs()

        Using frm = ShowForm("x")

            frm.txtImport.Text = "a,, b"
            frm.btnImport.PerformClick()
            ' Each piece is kept exactly: the empty piece between the two commas and the leading
            ' space of " b".
            Assert.Equal({"x", "a", "", " b"}, Entries(frm))
            Assert.Equal("ImportDataComplete event fired", frm.tsslMain.Text)
            frm.txtImport.Text = ""
            frm.btnImport.PerformClick()
            ' Empty import text still adds a single empty entry.
            Assert.Equal({"x", "a", "", " b", ""}, Entries(frm))

        End Using

    End Sub

    <Fact>
    Public Sub DeleteValue_RemovesFirstEqualEntryAndFiresEvent()

        Using frm = ShowForm("a,b,a")

            frm.txtDeleteValue.Text = "a"
            frm.btnDeleteValue.PerformClick()
            Assert.Equal({"b", "a"}, Entries(frm))
            Assert.Equal("DeleteComplete event fired", frm.tsslMain.Text)
            ' The label is blanked so that, if it is still empty afterwards, no DeleteComplete
            ' fired for the missing value.
            frm.tsslMain.Text = ""
            frm.txtDeleteValue.Text = "q"
            frm.btnDeleteValue.PerformClick()
            Assert.Equal({"b", "a"}, Entries(frm))
            Assert.Equal("", frm.tsslMain.Text)

        End Using

    End Sub

    <Fact>
    Public Sub AddValue_AddsAtEndAndFiresEvent()

        Using frm = ShowForm("a")

            frm.txtAddValue.Text = "b"
            frm.btnAddValue.PerformClick()
            Assert.Equal({"a", "b"}, Entries(frm))
            Assert.Equal("AddComplete event fired", frm.tsslMain.Text)

        End Using

    End Sub

    ''' <summary>
    ''' The file commands, through the routines that the dialogs' OK hands the file name to.
    ''' </summary>
    <Fact>
    Public Sub SaveThenOpen_ReplacingAndAdding_KeepEntriesAndFireEvents()

        ' GetTempFileName creates an empty file, and the Finally block deletes it even when an
        ' assertion fails.
        Dim strFile As String = IO.Path.GetTempFileName()

        Try

            Using frm = ShowForm("a,,b,")

                frm.YLCMain.SaveFile(strFile)
                Assert.Equal("SaveComplete event fired", frm.tsslMain.Text)
                ' WriteAllLines ends every line with a newline, so the trailing empty entry comes
                ' back as the fourth line read.
                Assert.Equal({"a", "", "b", ""}, IO.File.ReadAllLines(strFile))

                ' The status label keeps only the last message, so these handlers record every
                ' open event in the order it fires.
                Dim lstFired As New Collections.Generic.List(Of String)
                AddHandler frm.YLCMain.OpenFileComplete, Sub() lstFired.Add("OpenFile")
                AddHandler frm.YLCMain.OpenReplaceComplete, Sub() lstFired.Add("OpenReplace")
                AddHandler frm.YLCMain.OpenAddComplete, Sub() lstFired.Add("OpenAdd")

                frm.txtAddValue.Text = "c"
                ' Adding "c" first means the replacing open must drop it along with every older
                ' entry.
                frm.btnAddValue.PerformClick()
                frm.YLCMain.OpenFile(strFile, True)
                Assert.Equal({"a", "", "b", ""}, Entries(frm))
                Assert.Equal("OpenReplaceComplete event fired", frm.tsslMain.Text)

                frm.YLCMain.OpenFile(strFile, False)
                ' Adding appends the file's four lines after the four entries already in the list,
                ' giving eight.
                Assert.Equal({"a", "", "b", "", "a", "", "b", ""}, Entries(frm))
                Assert.Equal("OpenAddComplete event fired", frm.tsslMain.Text)
                ' Each open raises OpenFileComplete before its replace or add event.
                Assert.Equal({"OpenFile", "OpenReplace", "OpenFile", "OpenAdd"}, lstFired)

            End Using

        Finally

            IO.File.Delete(strFile)

        End Try

    End Sub

End Class
