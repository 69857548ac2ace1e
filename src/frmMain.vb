''' <summary>
''' Test form that drives YLCMain: on load it subscribes seven completion events to handlers that
''' show the event's name in the status label, and each button passes text box contents or a chosen
''' colour to a YLCMain member. Results reach the user through those status messages or, for the
''' selected value, through a text box.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' The handlers are attached once, when the form loads, so that events YLCMain raises
    ''' afterwards update the status strip.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        AddHandler YLCMain.OpenFileComplete, AddressOf YLCMain_OpenFileComplete
        AddHandler YLCMain.OpenReplaceComplete, AddressOf YLCMain_OpenReplaceComplete
        AddHandler YLCMain.OpenAddComplete, AddressOf YLCMain_OpenAddComplete
        AddHandler YLCMain.SaveComplete, AddressOf YLCMain_SaveComplete
        AddHandler YLCMain.AddComplete, AddressOf YLCMain_AddComplete
        AddHandler YLCMain.DeleteComplete, AddressOf YLCMain_DeleteComplete
        AddHandler YLCMain.ImportDataComplete, AddressOf YLCMain_ImportDataComplete

    End Sub

    ''' <summary>
    ''' Each handler below overwrites the same label, so only the most recent event name stays
    ''' visible.
    ''' </summary>
    Private Sub YLCMain_OpenFileComplete()

        tsslMain.Text = "OpenFileComplete event fired"

    End Sub

    Private Sub YLCMain_OpenReplaceComplete()

        tsslMain.Text = "OpenReplaceComplete event fired"

    End Sub

    Private Sub YLCMain_OpenAddComplete()

        tsslMain.Text = "OpenAddComplete event fired"

    End Sub

    Private Sub YLCMain_SaveComplete()

        tsslMain.Text = "SaveComplete event fired"

    End Sub

    Private Sub YLCMain_AddComplete()

        tsslMain.Text = "AddComplete event fired"

    End Sub

    Private Sub YLCMain_DeleteComplete()

        tsslMain.Text = "DeleteComplete event fired"

    End Sub

    Private Sub YLCMain_ImportDataComplete()

        tsslMain.Text = "ImportDataComplete event fired"

    End Sub

    Private Sub btnGBText_Click(sender As Object, e As EventArgs) Handles btnGBText.Click

        YLCMain.strGroupName = txtGB.Text

    End Sub

    Private Sub btnCDGB_Click(sender As Object, e As EventArgs) Handles btnCDGB.Click

        ' The colour is applied only when the dialog returns OK; cancelling leaves colorGroupName
        ' unchanged.
        If cdGB.ShowDialog() = Windows.Forms.DialogResult.OK Then

            YLCMain.colorGroupName = cdGB.Color

        End If

    End Sub

    Private Sub btnIncrement_Click(sender As Object, e As EventArgs) Handles btnIncrement.Click

        YLCMain.IncrementSelectedIndex()

    End Sub

    Private Sub btnDecrement_Click(sender As Object, e As EventArgs) Handles btnDecrement.Click

        YLCMain.DrecmentSelectedIndex()

    End Sub

    Private Sub btnGetSelected_Click(sender As Object, e As EventArgs) Handles btnGetSelected.Click

        ' The result of GetSelectedValue is shown in the text box.
        txtGetCurret.Text = YLCMain.GetSelectedValue

    End Sub

    Private Sub btnSetCurrent_Click(sender As Object, e As EventArgs) Handles btnSetCurrent.Click

        YLCMain.SetSelectedValue(txtSetCurret.Text)

    End Sub

    Private Sub btnDeleteSelected_Click(sender As Object, e As EventArgs) Handles btnDeleteSelected.Click

        YLCMain.Delete()

    End Sub

    Private Sub btnReplace_Click(sender As Object, e As EventArgs) Handles btnReplace.Click

        ' The first argument is the current value and the second is its replacement.
        YLCMain.replaceItem(txtCurrentValue.Text, txtNewValue.Text)

    End Sub

    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click

        ' Splitting on commas keeps empty entries and spaces, so "a, b,,c" gives four values: "a",
        ' " b", "" and "c".
        If txtImport.Text IsNot Nothing Then

            Dim strValues() As String = txtImport.Text.Split(",".ToCharArray)

            YLCMain.ImportData(strValues)

        End If

    End Sub

    Private Sub btnDeleteValue_Click(sender As Object, e As EventArgs) Handles btnDeleteValue.Click

        ' Unlike the parameterless Delete used for the selected item, this call passes the value
        ' typed in the text box.
        YLCMain.Delete(txtDeleteValue.Text)

    End Sub

    Private Sub btnAddValue_Click(sender As Object, e As EventArgs) Handles btnAddValue.Click

        YLCMain.Add(txtAddValue.Text)

    End Sub

End Class
