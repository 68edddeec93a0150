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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_rc = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbl_xp = New System.Windows.Forms.Label()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbl_score = New System.Windows.Forms.Label()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbl_time = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.trophy5 = New System.Windows.Forms.PictureBox()
        Me.trophy4 = New System.Windows.Forms.PictureBox()
        Me.trophy3 = New System.Windows.Forms.PictureBox()
        Me.trophy2 = New System.Windows.Forms.PictureBox()
        Me.trophy1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trophy5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trophy4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trophy3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trophy2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trophy1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(160, 476)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(324, 70)
        Me.Label1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(318, 485)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Origami Mommy", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(-17, 476)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(171, 70)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "XP"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Crimson
        Me.Label4.Location = New System.Drawing.Point(170, 485)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(221, 49)
        Me.Label4.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Origami Mommy", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(-17, 567)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(171, 70)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "RC"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_rc
        '
        Me.lbl_rc.BackColor = System.Drawing.Color.Black
        Me.lbl_rc.Font = New System.Drawing.Font("Origami Mommy", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_rc.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_rc.Location = New System.Drawing.Point(223, 567)
        Me.lbl_rc.Name = "lbl_rc"
        Me.lbl_rc.Size = New System.Drawing.Size(247, 70)
        Me.lbl_rc.TabIndex = 8
        Me.lbl_rc.Text = "0"
        Me.lbl_rc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Font = New System.Drawing.Font("Origami Mommy", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Crimson
        Me.Label9.Location = New System.Drawing.Point(160, 567)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(261, 70)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "r"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 500
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.Font = New System.Drawing.Font("Origami Mommy", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Crimson
        Me.Label8.Location = New System.Drawing.Point(428, 132)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 187)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "CHALLENGES"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Font = New System.Drawing.Font("Origami Mommy", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Crimson
        Me.Label5.Location = New System.Drawing.Point(428, 338)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 122)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "SHOP"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(463, 132)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(179, 505)
        Me.Label6.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(-2, 132)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 328)
        Me.Label10.TabIndex = 13
        '
        'lbl_xp
        '
        Me.lbl_xp.BackColor = System.Drawing.Color.White
        Me.lbl_xp.Location = New System.Drawing.Point(170, 485)
        Me.lbl_xp.Name = "lbl_xp"
        Me.lbl_xp.Size = New System.Drawing.Size(221, 49)
        Me.lbl_xp.TabIndex = 14
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 1000
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Font = New System.Drawing.Font("Origami Mommy", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(-8, 31)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(303, 70)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "SCORE"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_score
        '
        Me.lbl_score.BackColor = System.Drawing.Color.Black
        Me.lbl_score.Font = New System.Drawing.Font("Origami Mommy", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_score.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_score.Location = New System.Drawing.Point(301, 31)
        Me.lbl_score.Name = "lbl_score"
        Me.lbl_score.Size = New System.Drawing.Size(341, 70)
        Me.lbl_score.TabIndex = 16
        Me.lbl_score.Text = "0"
        Me.lbl_score.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer4
        '
        Me.Timer4.Enabled = True
        Me.Timer4.Interval = 5000
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("Origami Mommy", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(-8, -4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 35)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "TIME"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_time
        '
        Me.lbl_time.BackColor = System.Drawing.Color.Black
        Me.lbl_time.Font = New System.Drawing.Font("Origami Mommy", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_time.ForeColor = System.Drawing.Color.White
        Me.lbl_time.Location = New System.Drawing.Point(94, -4)
        Me.lbl_time.Name = "lbl_time"
        Me.lbl_time.Size = New System.Drawing.Size(104, 35)
        Me.lbl_time.TabIndex = 18
        Me.lbl_time.Text = "0"
        Me.lbl_time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Black
        Me.Label13.Font = New System.Drawing.Font("Origami Mommy", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Crimson
        Me.Label13.Location = New System.Drawing.Point(463, 132)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(176, 66)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "JUST LIKE ANKLE"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Black
        Me.Label14.Font = New System.Drawing.Font("Origami Mommy", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(463, 182)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(176, 66)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "SCORE OF 500 IN 1 MINUTE"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Black
        Me.Label15.Font = New System.Drawing.Font("Origami Mommy", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Crimson
        Me.Label15.Location = New System.Drawing.Point(466, 248)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(176, 66)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "CLEAN AND NEAT"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Black
        Me.Label16.Font = New System.Drawing.Font("Origami Mommy", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(466, 301)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(176, 37)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "CURE AIDS"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Black
        Me.Label17.Font = New System.Drawing.Font("Origami Mommy", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Crimson
        Me.Label17.Location = New System.Drawing.Point(466, 338)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(176, 35)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "COLLECTOR"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Black
        Me.Label18.Font = New System.Drawing.Font("Origami Mommy", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(463, 373)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(176, 37)
        Me.Label18.TabIndex = 29
        Me.Label18.Text = "OWN 10 DOLDOS"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Black
        Me.Label19.Font = New System.Drawing.Font("Origami Mommy", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Crimson
        Me.Label19.Location = New System.Drawing.Point(466, 411)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(176, 35)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "BUSY BOY"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Black
        Me.Label20.Font = New System.Drawing.Font("Origami Mommy", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(463, 439)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(176, 37)
        Me.Label20.TabIndex = 31
        Me.Label20.Text = "HAVE R10000"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Black
        Me.Label21.Font = New System.Drawing.Font("Origami Mommy", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Crimson
        Me.Label21.Location = New System.Drawing.Point(466, 476)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(176, 35)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "DETECTIVE"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Black
        Me.Label22.Font = New System.Drawing.Font("Origami Mommy", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(466, 509)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(176, 58)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "DELETE YOUR PHOTO"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer5
        '
        Me.Timer5.Enabled = True
        Me.Timer5.Interval = 1000
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(636, 31)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(585, 606)
        Me.Label23.TabIndex = 34
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.screen_shot_2017_06_14_at_15_55_51_orig
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(874, 142)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(314, 328)
        Me.PictureBox2.TabIndex = 35
        Me.PictureBox2.TabStop = False
        '
        'trophy5
        '
        Me.trophy5.BackColor = System.Drawing.Color.White
        Me.trophy5.BackgroundImage = My.Resources.trophy_xxl
        Me.trophy5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.trophy5.Location = New System.Drawing.Point(8, 390)
        Me.trophy5.Name = "trophy5"
        Me.trophy5.Size = New System.Drawing.Size(58, 56)
        Me.trophy5.TabIndex = 23
        Me.trophy5.TabStop = False
        Me.trophy5.Visible = False
        '
        'trophy4
        '
        Me.trophy4.BackColor = System.Drawing.Color.White
        Me.trophy4.BackgroundImage = My.Resources.trophy_xxl
        Me.trophy4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.trophy4.Location = New System.Drawing.Point(8, 328)
        Me.trophy4.Name = "trophy4"
        Me.trophy4.Size = New System.Drawing.Size(58, 56)
        Me.trophy4.TabIndex = 22
        Me.trophy4.TabStop = False
        Me.trophy4.Visible = False
        '
        'trophy3
        '
        Me.trophy3.BackColor = System.Drawing.Color.White
        Me.trophy3.BackgroundImage = My.Resources.trophy_xxl
        Me.trophy3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.trophy3.Location = New System.Drawing.Point(8, 266)
        Me.trophy3.Name = "trophy3"
        Me.trophy3.Size = New System.Drawing.Size(58, 56)
        Me.trophy3.TabIndex = 21
        Me.trophy3.TabStop = False
        Me.trophy3.Visible = False
        '
        'trophy2
        '
        Me.trophy2.BackColor = System.Drawing.Color.White
        Me.trophy2.BackgroundImage = My.Resources.trophy_xxl
        Me.trophy2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.trophy2.Location = New System.Drawing.Point(8, 204)
        Me.trophy2.Name = "trophy2"
        Me.trophy2.Size = New System.Drawing.Size(58, 56)
        Me.trophy2.TabIndex = 20
        Me.trophy2.TabStop = False
        Me.trophy2.Visible = False
        '
        'trophy1
        '
        Me.trophy1.BackColor = System.Drawing.Color.White
        Me.trophy1.BackgroundImage = My.Resources.trophy_xxl
        Me.trophy1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.trophy1.Location = New System.Drawing.Point(8, 142)
        Me.trophy1.Name = "trophy1"
        Me.trophy1.Size = New System.Drawing.Size(58, 56)
        Me.trophy1.TabIndex = 19
        Me.trophy1.TabStop = False
        Me.trophy1.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.screen_shot_2017_06_14_at_15_37_48_orig
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(77, 132)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(314, 328)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Crimson
        Me.ClientSize = New System.Drawing.Size(643, 656)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.trophy5)
        Me.Controls.Add(Me.trophy4)
        Me.Controls.Add(Me.trophy3)
        Me.Controls.Add(Me.trophy2)
        Me.Controls.Add(Me.trophy1)
        Me.Controls.Add(Me.lbl_time)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lbl_score)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lbl_xp)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbl_rc)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label10)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "RAEP"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trophy5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trophy4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trophy3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trophy2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trophy1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents lbl_rc As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Timer2 As Timer
    Friend WithEvents Label8 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents lbl_xp As Label
    Friend WithEvents Timer3 As Timer
    Friend WithEvents Label11 As Label
    Friend WithEvents lbl_score As Label
    Friend WithEvents Timer4 As Timer
    Friend WithEvents Label12 As Label
    Friend WithEvents lbl_time As Label
    Friend WithEvents trophy1 As PictureBox
    Friend WithEvents trophy2 As PictureBox
    Friend WithEvents trophy3 As PictureBox
    Friend WithEvents trophy4 As PictureBox
    Friend WithEvents trophy5 As PictureBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Timer5 As Timer
    Friend WithEvents Label23 As Label
    Friend WithEvents PictureBox2 As PictureBox
End Class
