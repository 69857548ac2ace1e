Public Class SELNETORListControl

    Public Event OpenFileComplete()
    Public Event OpenReplaceComplete()
    Public Event OpenAddComplete()
    Public Event SaveComplete()
    Public Event AddComplete()
    Public Event DeleteComplete()
    Public Event ImportDataComplete()

    ''' <summary>
    ''' The folder where the open and save dialogs start.
    ''' </summary>
    Public Property strInitialDirectory As String

    Public Property strBotData As String

    ''' <summary>
    ''' The group box's caption.
    ''' </summary>
    Public Property strGroupName As String
        Get
            Return gbList.Text
        End Get
        Set(value As String)
            gbList.Text = value
        End Set
    End Property

    ''' <summary>
    ''' The colour of the group box's caption.
    ''' </summary>
    Public Property colorGroupName As Color
        Get
            Return gbList.ForeColor
        End Get
        Set(value As Color)
            gbList.ForeColor = value
        End Set
    End Property

    Public Sub IncrementSelectedIndex()

        ' From no selection this selects the first entry; the last entry stays selected.
        If lbList.SelectedIndex < lbList.Items.Count - 1 Then

            lbList.SelectedIndex += 1

        End If

    End Sub

    Public Sub DrecmentSelectedIndex()

        If lbList.SelectedIndex > 0 Then

            lbList.SelectedIndex -= 1

        End If

    End Sub

    ''' <summary>
    ''' Returns the selected entry's text, or empty text when none is selected.
    ''' </summary>
    Public Function GetSelectedValue() As String

        If lbList.SelectedIndex = -1 Then

            Return ""

        End If

        Return lbList.Items(lbList.SelectedIndex).ToString

    End Function

    Public Sub SetSelectedValue(value As String)

        ' The list box keeps the entry selected when its text changes.
        If lbList.SelectedIndex <> -1 Then

            lbList.Items(lbList.SelectedIndex) = value

        End If

    End Sub

    ''' <summary>
    ''' Deletes the selected entry.
    ''' </summary>
    Public Sub Delete()

        RemoveAt(lbList.SelectedIndex)

    End Sub

    ''' <summary>
    ''' Deletes the first entry equal to the value.
    ''' </summary>
    Public Sub Delete(value As String)

        RemoveAt(lbList.Items.IndexOf(value))

    End Sub

    Private Sub RemoveAt(intIndex As Integer)

        ' Nothing found to remove raises no event.
        If intIndex <> -1 Then

            lbList.Items.RemoveAt(intIndex)
            RaiseEvent DeleteComplete()

        End If

    End Sub

    ''' <summary>
    ''' Gives the first entry equal to strCurrent the value strNew.
    ''' </summary>
    Public Sub replaceItem(strCurrent As String, strNew As String)

        Dim intIndex As Integer = lbList.Items.IndexOf(strCurrent)

        If intIndex <> -1 Then

            lbList.Items(intIndex) = strNew

        End If

    End Sub

    Public Sub ImportData(strValues() As String)

        lbList.Items.AddRange(strValues)
        RaiseEvent ImportDataComplete()

    End Sub

    Public Sub Add(value As String)

        lbList.Items.Add(value)
        RaiseEvent AddComplete()

    End Sub

    Private Sub tsmiOpen_Click(sender As Object, e As EventArgs) Handles tsmiOpenReplace.Click, tsmiOpenAdd.Click

        ofdList.InitialDirectory = strInitialDirectory

        If ofdList.ShowDialog() = DialogResult.OK Then

            OpenFile(ofdList.FileName, sender Is tsmiOpenReplace)

        End If

    End Sub

    Private Sub tsmiSave_Click(sender As Object, e As EventArgs) Handles tsmiSave.Click

        sfdList.InitialDirectory = strInitialDirectory

        If sfdList.ShowDialog() = DialogResult.OK Then

            SaveFile(sfdList.FileName)

        End If

    End Sub

    ''' <summary>
    ''' Reads the file's lines as entries, replacing the list or added at its end.
    ''' </summary>
    Friend Sub OpenFile(strFileName As String, blnReplace As Boolean)

        Dim strLines() As String = IO.File.ReadAllLines(strFileName)

        If blnReplace Then

            lbList.Items.Clear()

        End If

        lbList.Items.AddRange(strLines)
        RaiseEvent OpenFileComplete()

        If blnReplace Then

            RaiseEvent OpenReplaceComplete()

        Else

            RaiseEvent OpenAddComplete()

        End If

    End Sub

    ''' <summary>
    ''' Writes each entry to the file as a line.
    ''' </summary>
    Friend Sub SaveFile(strFileName As String)

        IO.File.WriteAllLines(strFileName, lbList.Items.Cast(Of Object).Select(Function(o) o.ToString))
        RaiseEvent SaveComplete()

    End Sub

End Class
