' Loads and saves the preferences form's settings as an XML file of add elements with key and
' value attributes, and fades the window in and out. Load reads the file into mAppSet and copies
' each value onto its control, with default folders for paths that were never saved. OK rebuilds
' mAppSet from the controls, rewrites the whole file and closes. Closing is cancelled until
' ExitTimer has faded the window out; it then sets ToClose and closes again.
Option Strict Off
Option Explicit On

Partial Public Class frmPreferences
    Inherits System.Windows.Forms.Form

    ''' <summary>Shows the saved preferences (PreferencesFileName); a missing one leaves the designer's values.</summary>
    Private Sub frmPreferences_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mAppSet = ReadPreferences()
        For Each box As TextBox In TextPreferences()
            ' A key that was never saved reads as Nothing, so the designer's text stays.
            If mAppSet(box.Name) IsNot Nothing Then box.Text = mAppSet(box.Name)
        Next
        ' The defaults apply only when the key is absent; a saved empty path stays empty.
        If mAppSet("DataPathTextBox") Is Nothing Then DataPathTextBox.Text = AppPath() & "\Data"
        If mAppSet("ExportPathTextBox") Is Nothing Then ExportPathTextBox.Text = MyDocPath() & "\QualaDex\Exported"
        If mAppSet("BackupPathTextBox") Is Nothing Then BackupPathTextBox.Text = MyDocPath() & "\QualaDex\Backup"
        ' OK writes Boolean.ToString text ("True" or "False"), which CBool reads back.
        If mAppSet("AutoBackup") IsNot Nothing Then AutoBackupCheckBox.Checked = CBool(mAppSet("AutoBackup"))
        If mAppSet("Schedule") IsNot Nothing Then ScheduleComboBox.SelectedIndex = CInt(mAppSet("Schedule"))
        If mAppSet("BackupCopies") IsNot Nothing Then BackupCopiesUpDownNumeric.Value = CDec(mAppSet("BackupCopies"))
        If mAppSet("CalculationBasis") IsNot Nothing Then CalculationBasisComboBox.SelectedIndex = CInt(mAppSet("CalculationBasis"))
        If mAppSet("MinMaxCondition") IsNot Nothing Then
            MinMaxConditionRadioButton.Checked = CBool(mAppSet("MinMaxCondition"))
            ' Both radio buttons are set so the pair always agrees with the saved flag.
            SuggestedConditionRadioButton.Checked = Not MinMaxConditionRadioButton.Checked
        End If
        For Each picker As LaMarvin.Windows.Forms.ColorPicker In {NormalColorPicker, GreatMaxColorPicker, LessMinColorPicker}
            ' Colours are stored as the signed ARGB integer, so opaque white is saved and read as
            ' -1.
            If mAppSet(picker.Name) IsNot Nothing Then picker.Color = Color.FromArgb(CInt(mAppSet(picker.Name)))
        Next
        ' CheckedChanged does not fire when the box keeps its designer value, so the group box is
        ' synced here.
        AutoBackupGroupBox.Enabled = AutoBackupCheckBox.Checked
    End Sub

    ''' <summary>The text boxes saved under their own names.</summary>
    Private Function TextPreferences() As TextBox()
        Return New TextBox() {NameTextBox, AddressTextBox, ProvinceTextBox, ZipCodeTextBox, PhoneTextBox, FaxTextBox, NoteTextBox, _
                              DataPathTextBox, ExportPathTextBox, BackupPathTextBox, BatchSizeTextBox, DecimalNumberTextBox}
    End Function

    ''' <summary>The saved preferences: an XML list of name and value pairs.</summary>
    Private Function ReadPreferences() As Specialized.NameValueCollection
        Dim values As New Specialized.NameValueCollection
        ' With no file the collection is empty, and every lookup in Load returns Nothing.
        If Not IO.File.Exists(PreferencesFileName) Then Return values
        Dim doc As New Xml.XmlDocument
        doc.Load(PreferencesFileName)
        For Each node As Xml.XmlElement In doc.DocumentElement.ChildNodes
            ' A missing attribute reads as an empty string, and a repeated key replaces the
            ' earlier value, so the last one wins.
            values(node.GetAttribute("key")) = node.GetAttribute("value")
        Next
        Return values
    End Function

    ''' <summary>Saves the preferences shown in PreferencesFileName and closes.</summary>
    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        ' A fresh collection means only the keys written below reach the file.
        mAppSet = New Specialized.NameValueCollection
        For Each box As TextBox In TextPreferences()
            mAppSet(box.Name) = box.Text
        Next
        mAppSet("AutoBackup") = AutoBackupCheckBox.Checked.ToString()
        ' SelectedIndex is -1 with no selection; that is saved and restored as -1, which leaves
        ' the list unselected.
        mAppSet("Schedule") = ScheduleComboBox.SelectedIndex.ToString()
        mAppSet("BackupCopies") = BackupCopiesUpDownNumeric.Value.ToString(Globalization.CultureInfo.InvariantCulture)
        mAppSet("CalculationBasis") = CalculationBasisComboBox.SelectedIndex.ToString()
        mAppSet("MinMaxCondition") = MinMaxConditionRadioButton.Checked.ToString()
        For Each picker As LaMarvin.Windows.Forms.ColorPicker In {NormalColorPicker, GreatMaxColorPicker, LessMinColorPicker}
            mAppSet(picker.Name) = picker.Color.ToArgb().ToString()
        Next

        Dim doc As New Xml.XmlDocument
        ' ReadPreferences reads the root's children without checking this element name.
        doc.AppendChild(doc.CreateElement("preferences"))
        For Each key As String In mAppSet.AllKeys
            Dim node As Xml.XmlElement = doc.CreateElement("add")
            node.SetAttribute("key", key)
            node.SetAttribute("value", mAppSet(key))
            doc.DocumentElement.AppendChild(node)
        Next
        ' The whole file is rewritten each time.
        doc.Save(PreferencesFileName)
        ' Closing cancels this first close and starts the fade-out.
        Me.Close()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub AutoBackupCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AutoBackupCheckBox.CheckedChanged
        AutoBackupGroupBox.Enabled = AutoBackupCheckBox.Checked
    End Sub

    ''' <summary>Lets the user browse for a folder and puts it in the box.</summary>
    Private Sub BrowseFolder(ByVal box As TextBox)
        Dim browser As New BeldaBex.clsBrowseForFolder
        browser.StartLocation = BeldaBex.clsBrowseForFolder.eStartLocation.MyComputer
        browser.Style = BeldaBex.clsBrowseForFolder.eStyle.RestrictToFilesystem
        browser.Description = Nothing
        browser.ShowDialog()
        ' An empty result leaves the box's text unchanged.
        If browser.Filename <> "" Then box.Text = browser.Filename
    End Sub

    Private Sub DataPathButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataPathButton.Click
        BrowseFolder(DataPathTextBox)
    End Sub

    Private Sub ExportPathButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportPathButton.Click
        BrowseFolder(ExportPathTextBox)
    End Sub

    Private Sub BackupPathButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupPathButton.Click
        BrowseFolder(BackupPathTextBox)
    End Sub

    Private Sub StartTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartTimer.Tick
        ' Each tick adds 0.1, so a fade from 0 reaches 1 after ten ticks and the timer stops.
        Me.Opacity += 0.1
        If Me.Opacity >= 1 Then StartTimer.Enabled = False
    End Sub

    ''' <summary>The screen fades out before it closes, as the other screens do.</summary>
    Private Sub frmPreferences_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' ToClose stays False until ExitTimer finishes, so the first close request only starts the
        ' fade.
        If Not ToClose Then
            e.Cancel = True
            ' The fade-in is stopped so the two timers do not change Opacity at once.
            StartTimer.Enabled = False
            ExitTimer.Enabled = True
        End If
    End Sub

    Private Sub ExitTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitTimer.Tick
        Me.Opacity -= 0.1
        ' The threshold is 0.05 rather than 0, since repeatedly subtracting 0.1 may not land
        ' exactly on zero.
        If Me.Opacity <= 0.05 Then
            ExitTimer.Enabled = False
            ' ToClose is set before Close so that Closing lets this call through.
            ToClose = True
            Me.Close()
        End If
    End Sub
End Class
