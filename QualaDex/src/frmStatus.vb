''' <summary>
''' A small window that tells what the program is busy with while a long job runs.
''' </summary>
Public Class frmStatus

    Public Enum StatusType
        Wating
        Scan
        Compress
    End Enum

    Private m_Type As StatusType

    ''' <summary>What the job is doing now; shown at once.</summary>
    Public Property Message() As String
        Get
            Return lblMessage.Text
        End Get
        Set(ByVal Value As String)
            lblMessage.Text = Value
            If Visible Then Refresh()
        End Set
    End Property

    ''' <summary>The kind of job, shown as the window's title.</summary>
    Public Property Type() As StatusType
        Get
            Return m_Type
        End Get
        Set(ByVal Value As StatusType)
            m_Type = Value
            Select Case Value
                Case StatusType.Wating
                    Me.Text = "Please wait"
                Case StatusType.Scan
                    Me.Text = "Working"
                Case StatusType.Compress
                    Me.Text = "Compressing"
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Mono closes no form while another modal one is active, and the backup, export and import
    ''' dialogs show this window from their modal loop: it is disposed instead, which closes it.
    ''' </summary>
    Public Shadows Sub Close()
        Dispose()
    End Sub

    Private Sub frmStatus_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Refresh()
    End Sub
End Class
