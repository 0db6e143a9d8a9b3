' Shows the license details by appending the software code, licensee name and expiry date to the
' designer captions on load. It fades the form out as it closes and launches mail or web links,
' showing a localized error box if a launch fails.
Option Strict Off
Option Explicit On
Imports System.ComponentModel

Public Class frmLicense
	Inherits System.Windows.Forms.Form

	Dim MyResMgr As New System.Resources.ResourceManager("QualaDex.Message_String", GetType(frmLicense).Module.Assembly)

	Private Sub frmLicense_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Appending keeps each designer caption as a prefix label before the value.
        SoftwareCodeLabel.Text = SoftwareCodeLabel.Text & SoftwareCode
        LicensedToLabel.Text = LicensedToLabel.Text & UserName
        ExpirationLabel.Text = ExpirationLabel.Text & ExpireDate

        Application.DoEvents()
        Me.Invalidate()

    End Sub

	Private Sub frmAbout_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
		Dim lOpacity As Single
		' Counts opacity down from 1 to 0 in steps of 0.01, about 100 updates, before closing
		' continues.
		For lOpacity = 1 To 0 Step -0.01
			Me.Opacity = lOpacity
		Next lOpacity
	End Sub
	
	Private Sub EmailLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles EmailLinkLabel.LinkClicked
		Try
			System.Diagnostics.Process.Start("mailto:support@feedtool.example")
		Catch ex As Exception
			' Any exception from starting the default handler ends here.
			MessageBox.Show(MyResMgr.GetString("MsgUnableLink"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	
	Private Sub MoreInfoLinkLabel_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles MoreInfoLinkLabel.LinkClicked
		Try
			System.Diagnostics.Process.Start("http://www.feedtool.example/index.htm")
		Catch ex As Exception
			MessageBox.Show(MyResMgr.GetString("MsgUnableLink"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
End Class
