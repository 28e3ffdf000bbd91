<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.btnSaveAs = New System.Windows.Forms.Button()
        Me.LblStat = New System.Windows.Forms.Label()
        Me.btnAbout = New System.Windows.Forms.Button()
        Me.btnEnableMe = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnSaveAs
        '
        Me.btnSaveAs.Enabled = False
        Me.btnSaveAs.Location = New System.Drawing.Point(12, 41)
        Me.btnSaveAs.Name = "btnSaveAs"
        Me.btnSaveAs.Size = New System.Drawing.Size(281, 23)
        Me.btnSaveAs.TabIndex = 0
        Me.btnSaveAs.Text = "Save as..."
        Me.btnSaveAs.UseVisualStyleBackColor = True
        '
        'LblStat
        '
        Me.LblStat.Font = New System.Drawing.Font("Segoe Condensed", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStat.Location = New System.Drawing.Point(9, 96)
        Me.LblStat.Name = "LblStat"
        Me.LblStat.Size = New System.Drawing.Size(167, 20)
        Me.LblStat.TabIndex = 1
        Me.LblStat.Text = "Unregistered Crack Me"
        '
        'btnAbout
        '
        Me.btnAbout.Location = New System.Drawing.Point(12, 70)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(281, 23)
        Me.btnAbout.TabIndex = 2
        Me.btnAbout.Text = "About"
        Me.btnAbout.UseVisualStyleBackColor = True
        '
        'btnEnableMe
        '
        Me.btnEnableMe.Location = New System.Drawing.Point(12, 12)
        Me.btnEnableMe.Name = "btnEnableMe"
        Me.btnEnableMe.Size = New System.Drawing.Size(281, 23)
        Me.btnEnableMe.TabIndex = 3
        Me.btnEnableMe.Text = "Enable Me"
        Me.btnEnableMe.UseVisualStyleBackColor = True
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(305, 122)
        Me.Controls.Add(Me.btnEnableMe)
        Me.Controls.Add(Me.btnAbout)
        Me.Controls.Add(Me.LblStat)
        Me.Controls.Add(Me.btnSaveAs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CrackMe#2-QuaroTec-dotNET-Reversing"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSaveAs As System.Windows.Forms.Button
    Friend WithEvents LblStat As System.Windows.Forms.Label
    Friend WithEvents btnAbout As System.Windows.Forms.Button
    Friend WithEvents btnEnableMe As System.Windows.Forms.Button

End Class
