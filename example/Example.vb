Namespace My

    ' The part of My.Application that Visual Basic keeps in Application.Designer.vb.
    Partial Friend Class MyApplication

        Public Sub New()
            Me.SaveMySettingsOnExit = True
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = New ExampleForm()
        End Sub

    End Class

End Namespace

' Shows the date that My.Settings kept and stands where it was left; the settings file saves them on shutdown.
Public Class ExampleForm
    Inherits Form

    Private Sub ExampleForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.Year <> "" Then
            Me.Text = My.Settings.Year & "-" & My.Settings.Month & "-" & My.Settings.Day
        End If
        If My.Settings.CollageCSP <> Size.Empty Then
            Me.Location = My.Settings.CollageCP
            Me.Size = My.Settings.CollageCSP
        End If
    End Sub

    Private Sub ExampleForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        My.Settings.Year = Today.Year.ToString()
        My.Settings.Month = Today.Month.ToString()
        My.Settings.Day = Today.Day.ToString()
        My.Settings.CollageCP = Me.Location
        My.Settings.CollageCSP = Me.Size
    End Sub

End Class
