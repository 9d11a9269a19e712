<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.fe1 = New System.Windows.Forms.Label()
        Me.ro1 = New System.Windows.Forms.Label()
        Me.ro2 = New System.Windows.Forms.Label()
        Me.fe2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ro3 = New System.Windows.Forms.Label()
        Me.fe3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ro4 = New System.Windows.Forms.Label()
        Me.fe4 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ro5 = New System.Windows.Forms.Label()
        Me.fe5 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ro6 = New System.Windows.Forms.Label()
        Me.fe6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(119, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Check Arcade Base v1.0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Check Datasheeets.accdb" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(190, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "File Exists"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(298, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Read Only"
        '
        'fe1
        '
        Me.fe1.AutoSize = True
        Me.fe1.Location = New System.Drawing.Point(183, 77)
        Me.fe1.Name = "fe1"
        Me.fe1.Size = New System.Drawing.Size(65, 13)
        Me.fe1.TabIndex = 4
        Me.fe1.Text = "UNKNOWN"
        '
        'ro1
        '
        Me.ro1.AutoSize = True
        Me.ro1.Location = New System.Drawing.Point(291, 77)
        Me.ro1.Name = "ro1"
        Me.ro1.Size = New System.Drawing.Size(65, 13)
        Me.ro1.TabIndex = 5
        Me.ro1.Text = "UNKNOWN"
        '
        'ro2
        '
        Me.ro2.AutoSize = True
        Me.ro2.Location = New System.Drawing.Point(291, 103)
        Me.ro2.Name = "ro2"
        Me.ro2.Size = New System.Drawing.Size(65, 13)
        Me.ro2.TabIndex = 8
        Me.ro2.Text = "UNKNOWN"
        '
        'fe2
        '
        Me.fe2.AutoSize = True
        Me.fe2.Location = New System.Drawing.Point(183, 103)
        Me.fe2.Name = "fe2"
        Me.fe2.Size = New System.Drawing.Size(65, 13)
        Me.fe2.TabIndex = 7
        Me.fe2.Text = "UNKNOWN"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(13, 103)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(107, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Check Games.accdb" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ro3
        '
        Me.ro3.AutoSize = True
        Me.ro3.Location = New System.Drawing.Point(291, 130)
        Me.ro3.Name = "ro3"
        Me.ro3.Size = New System.Drawing.Size(65, 13)
        Me.ro3.TabIndex = 11
        Me.ro3.Text = "UNKNOWN"
        '
        'fe3
        '
        Me.fe3.AutoSize = True
        Me.fe3.Location = New System.Drawing.Point(183, 130)
        Me.fe3.Name = "fe3"
        Me.fe3.Size = New System.Drawing.Size(65, 13)
        Me.fe3.TabIndex = 10
        Me.fe3.Text = "UNKNOWN"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(13, 130)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 13)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Check Notes.accdb" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ro4
        '
        Me.ro4.AutoSize = True
        Me.ro4.Location = New System.Drawing.Point(291, 157)
        Me.ro4.Name = "ro4"
        Me.ro4.Size = New System.Drawing.Size(65, 13)
        Me.ro4.TabIndex = 14
        Me.ro4.Text = "UNKNOWN"
        '
        'fe4
        '
        Me.fe4.AutoSize = True
        Me.fe4.Location = New System.Drawing.Point(183, 157)
        Me.fe4.Name = "fe4"
        Me.fe4.Size = New System.Drawing.Size(65, 13)
        Me.fe4.TabIndex = 13
        Me.fe4.Text = "UNKNOWN"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(13, 157)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(101, 13)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Check Roms.accdb" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ro5
        '
        Me.ro5.AutoSize = True
        Me.ro5.Location = New System.Drawing.Point(291, 182)
        Me.ro5.Name = "ro5"
        Me.ro5.Size = New System.Drawing.Size(65, 13)
        Me.ro5.TabIndex = 17
        Me.ro5.Text = "UNKNOWN"
        '
        'fe5
        '
        Me.fe5.AutoSize = True
        Me.fe5.Location = New System.Drawing.Point(183, 182)
        Me.fe5.Name = "fe5"
        Me.fe5.Size = New System.Drawing.Size(65, 13)
        Me.fe5.TabIndex = 16
        Me.fe5.Text = "UNKNOWN"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(13, 182)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(112, 13)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "Check Settings.accdb" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ro6
        '
        Me.ro6.AutoSize = True
        Me.ro6.Location = New System.Drawing.Point(291, 209)
        Me.ro6.Name = "ro6"
        Me.ro6.Size = New System.Drawing.Size(65, 13)
        Me.ro6.TabIndex = 20
        Me.ro6.Text = "UNKNOWN"
        '
        'fe6
        '
        Me.fe6.AutoSize = True
        Me.fe6.Location = New System.Drawing.Point(183, 209)
        Me.fe6.Name = "fe6"
        Me.fe6.Size = New System.Drawing.Size(65, 13)
        Me.fe6.TabIndex = 19
        Me.fe6.Text = "UNKNOWN"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 209)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Check Repairs.accdb" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(364, 233)
        Me.Controls.Add(Me.ro6)
        Me.Controls.Add(Me.fe6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ro5)
        Me.Controls.Add(Me.fe5)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.ro4)
        Me.Controls.Add(Me.fe4)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ro3)
        Me.Controls.Add(Me.fe3)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ro2)
        Me.Controls.Add(Me.fe2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ro1)
        Me.Controls.Add(Me.fe1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "SyvoVex Tools"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents fe1 As Label
    Friend WithEvents ro1 As Label
    Friend WithEvents ro2 As Label
    Friend WithEvents fe2 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents ro3 As Label
    Friend WithEvents fe3 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents ro4 As Label
    Friend WithEvents fe4 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents ro5 As Label
    Friend WithEvents fe5 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents ro6 As Label
    Friend WithEvents fe6 As Label
    Friend WithEvents Label7 As Label
End Class
