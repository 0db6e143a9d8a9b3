''' <summary>
''' Example of SerialNumberCtrl: five boxes of four characters; the whole serial is shown when it
''' is complete.
''' </summary>
Public Class ExampleForm
    Inherits Form

    ''' <summary>
    ''' WithEvents lets Serial_SerialCompleted handle the control's SerialCompleted event through
    ''' its Handles clause.
    ''' </summary>
    Private WithEvents Serial As New SerialNumber.SerialNumberCtrl()
    Private ReadOnly Result As New Label()

    Public Sub New()
        Text = "SerialNumber example"
        ClientSize = New Size(400, 110)
        Dim prompt As New Label() With {.Text = "Enter a serial of five groups of four:", .Location = New Point(12, 12), .Size = New Size(376, 20)}
        Serial.Location = New Point(12, 38)
        Serial.Size = New Size(376, 22)
        Serial.MaxCharsPerBox = 4
        Serial.Boxes = SerialNumber.SerialNumberCtrl.BoxesEnum.Five
        Serial.MoveToNextBoxWhenFull = True
        Result.Location = New Point(12, 72)
        Result.Size = New Size(376, 20)
        ' The controls are built in code, not by a designer, so they appear on the form only once
        ' they are added here.
        Controls.AddRange(New Control() {prompt, Serial, Result})
    End Sub

    Private Sub Serial_SerialCompleted(ByVal CompleteSerial As String) Handles Serial.SerialCompleted
        Result.Text = "Serial: " & CompleteSerial
    End Sub

    ''' <summary>
    ''' STAThread puts the UI thread in a single-threaded apartment, which Windows Forms needs for
    ''' its dialogs and the clipboard.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        Application.Run(New ExampleForm())
    End Sub
End Class
