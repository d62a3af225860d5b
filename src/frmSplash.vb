Option Strict Off
Option Explicit On
''' <summary>
''' Start-up splash: shows the tool's name and build until Timer1 ticks.
''' </summary>
Friend Class frmSplash
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Tick closes the splash. Nothing here enables Timer1 or sets its Interval, so the splash
	''' stays open until the timer runs.
	''' </summary>
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Private components As System.ComponentModel.IContainer
	Private LabelTitle As System.Windows.Forms.Label

	Public Sub New()
		MyBase.New()
		' Timer1 is created inside components, so Dispose releases the timer along with the form.
		Me.components = New System.ComponentModel.Container
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.LabelTitle = New System.Windows.Forms.Label
		Me.LabelTitle.Dock = System.Windows.Forms.DockStyle.Fill
		Me.LabelTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		' The build text comes after a blank line, under the tool's name.
		Me.LabelTitle.Text = "TOLINE-M サポートツール" & vbCrLf & vbCrLf & BuildInfo
		Me.Controls.Add(Me.LabelTitle)
		Me.ClientSize = New System.Drawing.Size(320, 120)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.ShowInTaskbar = False
		' The borderless splash has no taskbar entry and stays above other windows while it is
		' shown.
		Me.TopMost = True
	End Sub

	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(Disposing)
	End Sub

	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		' The timer is stopped before Close so that a later Tick cannot close the form a second
		' time.
		Timer1.Enabled = False
		Me.Close()
	End Sub
End Class
