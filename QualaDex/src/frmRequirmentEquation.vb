' Links requirements to equations in a database through OLE DB. On load, two combo boxes are
' filled from the Equation and Requirement tables into one shared DataSet. Choosing a requirement
' lists the equations linked to it. Linking inserts a pair with a default value taken from the
' text box, unlinking deletes the pair, and the list is then reloaded. Each database method closes
' and reopens the one shared connection with strConn before use, and closing the form is deferred
' so a timer can fade it out first.
Option Explicit On 

Imports System.Data.OleDb
Imports System.ComponentModel

Public Class frmRequirmentEquation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by every database method, each of which closes it if open and reopens it with
    ''' strConn, so no method relies on state left by another.
    ''' </summary>
    Private myConnect As New OleDbConnection
    Private myDataAdapter As OleDbDataAdapter
    ''' <summary>
    ''' Holds the tables "Equation", "Requirement" and "RequirementEquation", which stay bound to
    ''' the combos and the list.
    ''' </summary>
    Private myDataSet As New DataSet
    ''' <summary>
    ''' Becomes True after the first non-empty fill of RequirementEquation, and from then on that
    ''' table is cleared before each refill so rows from different requirements do not pile up.
    ''' </summary>
    Private IsFind As Boolean = False
    ''' <summary>
    ''' Set only by Timer2 once the fade-out ends, so the Closing handler lets that close through.
    ''' </summary>
    Private ToClose As Boolean = False
    Private _fbLoadingForm As Boolean
    Private _fbDataChanged As Boolean
    Private MyResMgr As New Resources.ResourceManager("QualaDex.Message_String", GetType(frmRequirmentEquation).Module.Assembly)

    ''' <summary>
    ''' Cancels every close request until ToClose is set and starts the fade-out timer instead.
    ''' </summary>
    Private Sub frmRequirmentEquation_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        If Not ToClose Then
            e.Cancel = True
            Timer2.Enabled = True
        End If
    End Sub

    Private Sub frmRequirmentEquation_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        Call AddEquation2Combo()
        Call AddRequirement2Combo()
        ' Attached after both combos are filled, so binding them and setting SelectedIndex to -1
        ' does not load the list while no requirement is chosen.
        AddHandler cboRequirement.SelectedIndexChanged, AddressOf cboRequirement_SelectedIndexChanged

        Cursor.Current = Cursors.Default
    End Sub

    Private Sub btnLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLink.Click
        ' The list is refreshed only when the insert succeeds.
        If LinkRequirementEquation() = True Then
            Call Me.AddEquation2List(cboRequirement.SelectedValue)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnUnLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnLink.Click
        ' The unlink result is ignored and the list is reloaded either way.
        Call UnLinkRequirementEquation(lstEquation.SelectedValue, cboRequirement.SelectedValue)
        Call AddEquation2List(cboRequirement.SelectedValue)
    End Sub

    Private Sub cboRequirement_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The resource string is a format whose placeholder receives the chosen requirement's
        ' text.
        lblLink.Text = String.Format(MyResMgr.GetString("MsgLinkedEquation"), cboRequirement.Text)
        Call AddEquation2List(cboRequirement.SelectedValue)
    End Sub

    Private Sub lstEquation_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstEquation.DoubleClick
        Call UnLinkRequirementEquation(lstEquation.SelectedValue, cboRequirement.SelectedValue)
        Call AddEquation2List(cboRequirement.SelectedValue)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Fades in by 0.1 per tick and stops itself once opacity reaches 1.
        Me.Opacity = Me.Opacity + 0.1

        If Me.Opacity >= 1 Then
            Me.Timer1.Enabled = False
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Form opacity is clamped at 0, so starting from 1 the ticks give 0.7, 0.4, 0.1 and then
        ' 0, which passes the equality test on the fourth tick.
        Me.Opacity = Me.Opacity - 0.3
        If Me.Opacity = 0 Then
            ' Set before Close so the Closing handler does not cancel again.
            ToClose = True
            Me.Close()
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End If
    End Sub

    Private Sub AddEquation2Combo()
        Dim strSQLString As String = ""

        With myConnect
            If .State = ConnectionState.Open Then
                .Close()
            End If
            .ConnectionString = strConn
            .Open()
        End With
        strSQLString = "SELECT * FROM Equation ORDER BY ID"
        myDataAdapter = New OleDbDataAdapter(strSQLString, myConnect)
        myDataAdapter.Fill(myDataSet, "Equation")

        Dim intCount As Integer
        intCount = myDataSet.Tables("Equation").Rows.Count
        If intCount <> 0 Then
            With Me.cboEquation
                .DataSource = myDataSet.Tables("Equation")
                .DisplayMember = "Name"
                .ValueMember = "ID"
                ' Leaves no equation preselected, so the user must pick one before linking.
                .SelectedIndex = -1
            End With
        End If
    End Sub

    Private Sub AddRequirement2Combo()
        Dim strSQLString As String = ""
        With myConnect
            If .State = ConnectionState.Open Then
                .Close()
            End If
            .ConnectionString = strConn
            .Open()
        End With
        strSQLString = "SELECT * FROM Requirement ORDER BY ID"
        myDataAdapter = New OleDbDataAdapter(strSQLString, myConnect)
        myDataAdapter.Fill(myDataSet, "Requirement")

        Dim intCount As Integer
        intCount = myDataSet.Tables("Requirement").Rows.Count
        If intCount <> 0 Then
            With Me.cboRequirement
                .DataSource = myDataSet.Tables("Requirement")
                .DisplayMember = "Name"
                .ValueMember = "ID"
                ' Leaves no requirement selected, so no list is loaded until the user chooses one.
                .SelectedIndex = -1
            End With
        End If
    End Sub

    Private Sub AddEquation2List(ByVal RequirementID As String)
        Dim strSQLString As String = ""
        With myConnect
            If .State = ConnectionState.Open Then
                .Close()
            End If
            .ConnectionString = strConn
            .Open()
        End With

        ' The single ? is a positional OLE DB parameter filled below with the requirement ID.
        strSQLString = "SELECT RequirementEquation.EqID AS ID, Equation.Name AS Name FROM Requirement INNER JOIN (Equation INNER JOIN RequirementEquation ON Equation.ID = RequirementEquation.EqID) ON Requirement.ID = RequirementEquation.ReqID WHERE RequirementEquation.ReqID = ? ORDER BY Equation.Name"
        If Me.IsFind = True Then
            ' Fill adds to the existing table, so old rows are removed first; because the list is
            ' bound to this same table, an empty result then shows an empty list.
            myDataSet.Tables("RequirementEquation").Clear()
        End If
        myDataAdapter = New OleDbDataAdapter(strSQLString, myConnect)
        ' CInt turns the combo's SelectedValue into the integer key, and a value that cannot
        ' convert raises an error here.
        myDataAdapter.SelectCommand.Parameters.AddWithValue("?", CInt(RequirementID))
        myDataAdapter.Fill(myDataSet, "RequirementEquation")

        Dim intCount As Integer
        intCount = myDataSet.Tables("RequirementEquation").Rows.Count
        ' The list is bound only when rows came back, and the binding is kept for later refills.
        If intCount <> 0 Then
            Me.IsFind = True
            With Me.lstEquation
                .DataSource = myDataSet.Tables("RequirementEquation")
                .DisplayMember = "Name"
                .ValueMember = "ID"
            End With
        End If
    End Sub

    Private Function LinkRequirementEquation() As Boolean
        Dim sqlString As String = ""
        Dim sqlCommand As New OleDbCommand
        Try
            ' The SQL is built by concatenation. An empty value becomes "0", and CSng parses the
            ' text under the current culture and writes it with the invariant culture so the
            ' decimal mark is a period, for example "1,234.50" in en-US becomes 1234.5. True is
            ' concatenated as its text form.
            sqlString = "INSERT INTO RequirementEquation (ReqID, EqID, DefaultValue, IsVisible) VALUES (" & CStr(CLng(cboRequirement.SelectedValue)) & ", " & CStr(CLng(cboEquation.SelectedValue)) & ", " & CSng(IIf(txtValue.Text = "", "0", txtValue.Text)).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & True & ")"
            With myConnect
                If .State = ConnectionState.Open Then
                    .Close()
                End If
                .ConnectionString = strConn
                .Open()
            End With
            With sqlCommand
                .CommandType = CommandType.Text
                .CommandText = sqlString
                .Connection = myConnect
                .ExecuteNonQuery()
            End With
            myDataSet.Dispose()
            myDataAdapter.Dispose()
            myConnect.Close()
            LinkRequirementEquation = True
        Catch ex As Exception
            Dim intErr As Integer
            Dim strMsg As String
            ' Error number 5 is reported as the redundant-save message, and any other error shows
            ' the general save message followed by the exception message.
            intErr = Err.Number
            ' this line specifies what happens for each error type
            If intErr = 5 Then
                strMsg = MyResMgr.GetString("MsgSaveErrorRedundant")
            Else
                strMsg = MyResMgr.GetString("MsgSaveError") & ex.Message
            End If
            MessageBox.Show(strMsg, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            myDataSet.Dispose()
            myDataAdapter.Dispose()
            myConnect.Close()
            LinkRequirementEquation = False
        End Try

    End Function

    ''' <summary>
    ''' EquationID must come first, matching the order of the ? markers in the DELETE.
    ''' </summary>
    Private Function UnLinkRequirementEquation(ByVal EquationID As String, ByVal ReqID As String) As Boolean
        Dim strSQLString As String = ""
        Dim cmUnLinkEquationEquipment As New OleDbCommand
        Try
            With myConnect
                If .State = ConnectionState.Open Then
                    .Close()
                End If
                .ConnectionString = strConn
                .Open()
            End With
            With cmUnLinkEquationEquipment
                .CommandType = CommandType.Text
                .Connection = myConnect
            End With
            ' OLE DB binds the ? markers by position, so the parameters below are added as EqID,
            ' then ReqID.
            strSQLString = "DELETE * FROM RequirementEquation WHERE EqID = ? AND ReqID = ?"
            With cmUnLinkEquationEquipment
                .CommandText = strSQLString
                .Parameters.AddWithValue("?", CInt(EquationID))
                .Parameters.AddWithValue("?", CInt(ReqID))
                .ExecuteNonQuery()
            End With
            myConnect.Close()
            Return True
        Catch ex As Exception
            Dim intErr As Integer
            Dim strMsg As String
            intErr = Err.Number
            ' this line specifies what happens for each error type
            If intErr = 5 Then
                strMsg = MyResMgr.GetString("MsgSaveErrorRedundant")
            Else
                ' Unlike the link routine, this appends the full exception text, stack included.
                strMsg = MyResMgr.GetString("MsgSaveError") & ex.ToString
            End If
            MessageBox.Show(strMsg, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            myDataSet.Dispose()
            myDataAdapter.Dispose()
            myConnect.Close()
            Return False
        End Try

    End Function

    Private Sub frmRequirmentEquation_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        ' Ctrl+L and Ctrl+U repeat the Link and UnLink button actions, including the list refresh.
        If e.Control = True Then
            Select Case e.KeyCode
                Case Keys.L
                    If LinkRequirementEquation() = True Then
                        Call Me.AddEquation2List(cboRequirement.SelectedValue)
                    End If
                Case Keys.U
                    Call UnLinkRequirementEquation(lstEquation.SelectedValue, cboRequirement.SelectedValue)
                    Call AddEquation2List(cboRequirement.SelectedValue)
            End Select
        End If
    End Sub

    Private Sub txtValue_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValue.GotFocus
        txtValue.SelectAll()
    End Sub

    Private Sub txtValue_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtValue.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Pressing Enter in the value box links the current selection as if the Link button
            ' were clicked.
            btnLink.PerformClick()
        End If
    End Sub

    Private Sub txtValue_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtValue.KeyPress
        ' ValidateNumeric decides from the key code and current text whether to accept the key,
        ' and marking the event handled drops the character.
        If ValidateNumeric(Asc(e.KeyChar), Me.txtValue.Text, False) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtValue_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValue.LostFocus
        If txtValue.Text = "" Then
            txtValue.Text = "0"
        End If
        ' Empty text is first set to "0" and then reformatted with a thousands separator and two
        ' decimals, for example "1234.5" becomes "1,234.50" in en-US, and the link step parses
        ' that form back with CSng.
        txtValue.Text = CSng(txtValue.Text).ToString("#,##0.00")
    End Sub

End Class
