<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btn_Chk = New System.Windows.Forms.Button()
        Me.btn_About = New System.Windows.Forms.Button()
        Me.txt_Pwd = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btn_Chk
        '
        Me.btn_Chk.Location = New System.Drawing.Point(135, 51)
        Me.btn_Chk.Name = "btn_Chk"
        Me.btn_Chk.Size = New System.Drawing.Size(75, 23)
        Me.btn_Chk.TabIndex = 0
        Me.btn_Chk.Text = "Check"
        Me.btn_Chk.UseVisualStyleBackColor = True
        '
        'btn_About
        '
        Me.btn_About.Location = New System.Drawing.Point(216, 51)
        Me.btn_About.Name = "btn_About"
        Me.btn_About.Size = New System.Drawing.Size(75, 23)
        Me.btn_About.TabIndex = 0
        Me.btn_About.Text = "About"
        Me.btn_About.UseVisualStyleBackColor = True
        '
        'txt_Pwd
        '
        Me.txt_Pwd.Location = New System.Drawing.Point(12, 25)
        Me.txt_Pwd.Name = "txt_Pwd"
        Me.txt_Pwd.Size = New System.Drawing.Size(279, 20)
        Me.txt_Pwd.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Please enter the correct password"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(303, 84)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_Pwd)
        Me.Controls.Add(Me.btn_About)
        Me.Controls.Add(Me.btn_Chk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Crack-ME #1 InfoSec Institute (Demystifying .NET reverse engineering)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_Chk As System.Windows.Forms.Button
    Friend WithEvents btn_About As System.Windows.Forms.Button
    Friend WithEvents txt_Pwd As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
