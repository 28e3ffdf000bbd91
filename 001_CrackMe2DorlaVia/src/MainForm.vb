''' <summary>
''' Gates saving behind a license file. Loading disables the enable button and shows the status in
''' red. Each save click turns the status green and, while unregistered, checks for lic.dat beside
''' the executable. Finding it marks the form registered and reports the save; otherwise an error
''' box appears and both buttons are disabled.
''' </summary>
Public Class MainForm
    ''' <summary>
    ''' Once True it stays True, because checkLicence only runs while it is False.
    ''' </summary>
    Dim isRegistered As Boolean = False
    Private Sub MainForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        btnEnableMe.Enabled = False
        LblStat.ForeColor = Color.Red
    End Sub
    Private Sub btnSaveAs_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveAs.Click
        checkRegStat()
    End Sub
    Public Sub checkRegStat()
        LblStat.ForeColor = Color.Green
        LblStat.Text = "Saving..."
        
        If Me.isRegistered = False Then
            Call Me.checkLicence()
        End If
    End Sub
    Public Sub checkLicence()
        Dim lic As String = Application.StartupPath + "\lic.dat"
        If Not System.IO.File.Exists(lic) Then
            MsgBox("license file missing. Cannot save file.", MsgBoxStyle.Critical, "License not found")
            Me.isRegistered = False
            LblStat.ForeColor = Color.Red
            LblStat.Text = "Unregistered Crack Me"
            btnEnableMe.Enabled = False
            ' None of these handlers re-enables either button, so a missing file ends saving for
            ' the session.
            btnSaveAs.Enabled = False
        Else
            LblStat.ForeColor = Color.Green
            LblStat.Text = "File saved !"
            Me.isRegistered = True
        End If

    End Sub

    Private Sub btnEnableMe_Click(sender As System.Object, e As System.EventArgs) Handles btnEnableMe.Click
        btnSaveAs.Enabled = True
    End Sub

    Private Sub btnAbout_Click(sender As System.Object, e As System.EventArgs) Handles btnAbout.Click
        MsgBox("Crack Me #2 for ""Demystifying dot NET reverse engineering"" series on InfoSec Institute." & vbCrLf & "By AllaVel - www.author-site.example", MsgBoxStyle.Information, "About")

    End Sub
End Class
