<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.lbl_rc = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl_rc
        '
        Me.lbl_rc.BackColor = System.Drawing.Color.Black
        Me.lbl_rc.Font = New System.Drawing.Font("Origami Mommy", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_rc.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_rc.Location = New System.Drawing.Point(44, 24)
        Me.lbl_rc.Name = "lbl_rc"
        Me.lbl_rc.Size = New System.Drawing.Size(759, 323)
        Me.lbl_rc.TabIndex = 9
        Me.lbl_rc.Text = "THANKS TO THAT R10000 YOU WERE ABLE TO RAEP ALL PEOPLE IN THE WORLD AND FORCED TH" &
    "EM TO PROMISE TO NEVER START A WAR."
        Me.lbl_rc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Origami Mommy", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(48, 358)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(755, 70)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "OR YOU WOULD USE THEM IN NISZCZYI'S STEAD."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Crimson
        Me.ClientSize = New System.Drawing.Size(832, 446)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbl_rc)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.Text = "MESSAGE"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_rc As Label
    Friend WithEvents Label4 As Label
End Class
