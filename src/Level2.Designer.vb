<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Level2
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Level2))
        Me.vot3 = New System.Windows.Forms.Label()
        Me.vot4 = New System.Windows.Forms.Label()
        Me.d6 = New System.Windows.Forms.Button()
        Me.c6 = New System.Windows.Forms.Button()
        Me.b6 = New System.Windows.Forms.Button()
        Me.a6 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Qes6 = New System.Windows.Forms.GroupBox()
        Me.vot6 = New System.Windows.Forms.Label()
        Me.Qes7 = New System.Windows.Forms.GroupBox()
        Me.Qes8 = New System.Windows.Forms.GroupBox()
        Me.vot8 = New System.Windows.Forms.Label()
        Me.d8 = New System.Windows.Forms.Button()
        Me.c8 = New System.Windows.Forms.Button()
        Me.b8 = New System.Windows.Forms.Button()
        Me.a8 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.vot7 = New System.Windows.Forms.Label()
        Me.d7 = New System.Windows.Forms.Button()
        Me.c7 = New System.Windows.Forms.Button()
        Me.b7 = New System.Windows.Forms.Button()
        Me.a7 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.vot5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Qes4 = New System.Windows.Forms.GroupBox()
        Me.Qes5 = New System.Windows.Forms.GroupBox()
        Me.d5 = New System.Windows.Forms.Button()
        Me.c5 = New System.Windows.Forms.Button()
        Me.b5 = New System.Windows.Forms.Button()
        Me.a5 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.d4 = New System.Windows.Forms.Button()
        Me.c4 = New System.Windows.Forms.Button()
        Me.b4 = New System.Windows.Forms.Button()
        Me.a4 = New System.Windows.Forms.Button()
        Me.Ph = New System.Windows.Forms.Button()
        Me.Fifty1 = New System.Windows.Forms.Button()
        Me.Fifty = New System.Windows.Forms.Button()
        Me.Vote = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Marks = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Ll1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lt1 = New System.Windows.Forms.Label()
        Me.Qes6.SuspendLayout()
        Me.Qes7.SuspendLayout()
        Me.Qes8.SuspendLayout()
        Me.Qes4.SuspendLayout()
        Me.Qes5.SuspendLayout()
        Me.SuspendLayout()
        '
        'vot3
        '
        Me.vot3.AutoSize = True
        Me.vot3.BackColor = System.Drawing.Color.Transparent
        Me.vot3.ForeColor = System.Drawing.Color.Transparent
        Me.vot3.Location = New System.Drawing.Point(14, 28)
        Me.vot3.Name = "vot3"
        Me.vot3.Size = New System.Drawing.Size(0, 13)
        Me.vot3.TabIndex = 24
        Me.vot3.Visible = False
        '
        'vot4
        '
        Me.vot4.AutoSize = True
        Me.vot4.BackColor = System.Drawing.Color.Transparent
        Me.vot4.ForeColor = System.Drawing.Color.Transparent
        Me.vot4.Location = New System.Drawing.Point(10, 20)
        Me.vot4.Name = "vot4"
        Me.vot4.Size = New System.Drawing.Size(10, 13)
        Me.vot4.TabIndex = 16
        Me.vot4.Text = "."
        '
        'd6
        '
        Me.d6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d6.Location = New System.Drawing.Point(690, 370)
        Me.d6.Name = "d6"
        Me.d6.Size = New System.Drawing.Size(125, 50)
        Me.d6.TabIndex = 23
        Me.d6.Text = "Mumbai"
        Me.d6.UseVisualStyleBackColor = False
        '
        'c6
        '
        Me.c6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c6.Location = New System.Drawing.Point(270, 370)
        Me.c6.Name = "c6"
        Me.c6.Size = New System.Drawing.Size(125, 50)
        Me.c6.TabIndex = 22
        Me.c6.Text = "Chennai"
        Me.c6.UseVisualStyleBackColor = False
        '
        'b6
        '
        Me.b6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b6.Location = New System.Drawing.Point(690, 210)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(125, 50)
        Me.b6.TabIndex = 21
        Me.b6.Text = "Rajkot"
        Me.b6.UseVisualStyleBackColor = False
        '
        'a6
        '
        Me.a6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a6.Location = New System.Drawing.Point(270, 210)
        Me.a6.Name = "a6"
        Me.a6.Size = New System.Drawing.Size(125, 50)
        Me.a6.TabIndex = 20
        Me.a6.Text = "Pune"
        Me.a6.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Aqua
        Me.Label4.Location = New System.Drawing.Point(290, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(463, 25)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Film and TV institute of India is located at?"
        '
        'Qes6
        '
        Me.Qes6.Controls.Add(Me.vot6)
        Me.Qes6.Controls.Add(Me.Qes7)
        Me.Qes6.Controls.Add(Me.vot3)
        Me.Qes6.Controls.Add(Me.d6)
        Me.Qes6.Controls.Add(Me.c6)
        Me.Qes6.Controls.Add(Me.b6)
        Me.Qes6.Controls.Add(Me.a6)
        Me.Qes6.Controls.Add(Me.Label4)
        Me.Qes6.Location = New System.Drawing.Point(0, 0)
        Me.Qes6.Name = "Qes6"
        Me.Qes6.Size = New System.Drawing.Size(1133, 665)
        Me.Qes6.TabIndex = 19
        Me.Qes6.TabStop = False
        Me.Qes6.Text = "Qes6"
        Me.Qes6.Visible = False
        '
        'vot6
        '
        Me.vot6.AutoSize = True
        Me.vot6.BackColor = System.Drawing.Color.Transparent
        Me.vot6.ForeColor = System.Drawing.Color.Transparent
        Me.vot6.Location = New System.Drawing.Point(20, 28)
        Me.vot6.Name = "vot6"
        Me.vot6.Size = New System.Drawing.Size(10, 13)
        Me.vot6.TabIndex = 30
        Me.vot6.Text = "."
        Me.vot6.Visible = False
        '
        'Qes7
        '
        Me.Qes7.Controls.Add(Me.Qes8)
        Me.Qes7.Controls.Add(Me.vot7)
        Me.Qes7.Controls.Add(Me.d7)
        Me.Qes7.Controls.Add(Me.c7)
        Me.Qes7.Controls.Add(Me.b7)
        Me.Qes7.Controls.Add(Me.a7)
        Me.Qes7.Controls.Add(Me.Label5)
        Me.Qes7.Location = New System.Drawing.Point(0, 0)
        Me.Qes7.Name = "Qes7"
        Me.Qes7.Size = New System.Drawing.Size(1133, 665)
        Me.Qes7.TabIndex = 25
        Me.Qes7.TabStop = False
        Me.Qes7.Text = "Qes7"
        Me.Qes7.Visible = False
        '
        'Qes8
        '
        Me.Qes8.Controls.Add(Me.vot8)
        Me.Qes8.Controls.Add(Me.d8)
        Me.Qes8.Controls.Add(Me.c8)
        Me.Qes8.Controls.Add(Me.b8)
        Me.Qes8.Controls.Add(Me.a8)
        Me.Qes8.Controls.Add(Me.Label6)
        Me.Qes8.Location = New System.Drawing.Point(0, 0)
        Me.Qes8.Name = "Qes8"
        Me.Qes8.Size = New System.Drawing.Size(1133, 665)
        Me.Qes8.TabIndex = 30
        Me.Qes8.TabStop = False
        Me.Qes8.Text = "Qes8"
        Me.Qes8.Visible = False
        '
        'vot8
        '
        Me.vot8.AutoSize = True
        Me.vot8.BackColor = System.Drawing.Color.Transparent
        Me.vot8.ForeColor = System.Drawing.Color.Transparent
        Me.vot8.Location = New System.Drawing.Point(9, 20)
        Me.vot8.Name = "vot8"
        Me.vot8.Size = New System.Drawing.Size(10, 13)
        Me.vot8.TabIndex = 34
        Me.vot8.Text = "."
        Me.vot8.Visible = False
        '
        'd8
        '
        Me.d8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d8.Location = New System.Drawing.Point(690, 360)
        Me.d8.Name = "d8"
        Me.d8.Size = New System.Drawing.Size(125, 50)
        Me.d8.TabIndex = 33
        Me.d8.Text = "Japan"
        Me.d8.UseVisualStyleBackColor = False
        '
        'c8
        '
        Me.c8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c8.Location = New System.Drawing.Point(270, 370)
        Me.c8.Name = "c8"
        Me.c8.Size = New System.Drawing.Size(125, 50)
        Me.c8.TabIndex = 32
        Me.c8.Text = "Holland"
        Me.c8.UseVisualStyleBackColor = False
        '
        'b8
        '
        Me.b8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b8.Location = New System.Drawing.Point(690, 210)
        Me.b8.Name = "b8"
        Me.b8.Size = New System.Drawing.Size(125, 50)
        Me.b8.TabIndex = 31
        Me.b8.Text = "Korea"
        Me.b8.UseVisualStyleBackColor = False
        '
        'a8
        '
        Me.a8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.a8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a8.Location = New System.Drawing.Point(270, 210)
        Me.a8.Name = "a8"
        Me.a8.Size = New System.Drawing.Size(125, 50)
        Me.a8.TabIndex = 30
        Me.a8.Text = "Russia"
        Me.a8.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Aqua
        Me.Label6.Location = New System.Drawing.Point(290, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(511, 25)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Country that was called as Land of Rising Sun?"
        '
        'vot7
        '
        Me.vot7.AutoSize = True
        Me.vot7.BackColor = System.Drawing.Color.Transparent
        Me.vot7.ForeColor = System.Drawing.Color.Transparent
        Me.vot7.Location = New System.Drawing.Point(18, 21)
        Me.vot7.Name = "vot7"
        Me.vot7.Size = New System.Drawing.Size(10, 13)
        Me.vot7.TabIndex = 29
        Me.vot7.Text = "."
        Me.vot7.Visible = False
        '
        'd7
        '
        Me.d7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d7.Location = New System.Drawing.Point(690, 370)
        Me.d7.Name = "d7"
        Me.d7.Size = New System.Drawing.Size(125, 50)
        Me.d7.TabIndex = 28
        Me.d7.Text = "Volleyball"
        Me.d7.UseVisualStyleBackColor = False
        '
        'c7
        '
        Me.c7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c7.Location = New System.Drawing.Point(270, 370)
        Me.c7.Name = "c7"
        Me.c7.Size = New System.Drawing.Size(125, 50)
        Me.c7.TabIndex = 27
        Me.c7.Text = "Hockey"
        Me.c7.UseVisualStyleBackColor = False
        '
        'b7
        '
        Me.b7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b7.Location = New System.Drawing.Point(690, 210)
        Me.b7.Name = "b7"
        Me.b7.Size = New System.Drawing.Size(125, 50)
        Me.b7.TabIndex = 26
        Me.b7.Text = "Football"
        Me.b7.UseVisualStyleBackColor = False
        '
        'a7
        '
        Me.a7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a7.Location = New System.Drawing.Point(270, 210)
        Me.a7.Name = "a7"
        Me.a7.Size = New System.Drawing.Size(125, 50)
        Me.a7.TabIndex = 25
        Me.a7.Text = "Cricket"
        Me.a7.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Aqua
        Me.Label5.Location = New System.Drawing.Point(290, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(526, 25)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Durand Cup is associated with the game of  ......."
        '
        'BackgroundWorker2
        '
        '
        'BackgroundWorker1
        '
        '
        'vot5
        '
        Me.vot5.AutoSize = True
        Me.vot5.BackColor = System.Drawing.Color.Transparent
        Me.vot5.ForeColor = System.Drawing.Color.Transparent
        Me.vot5.Location = New System.Drawing.Point(12, 16)
        Me.vot5.Name = "vot5"
        Me.vot5.Size = New System.Drawing.Size(10, 13)
        Me.vot5.TabIndex = 20
        Me.vot5.Text = "."
        Me.vot5.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Aqua
        Me.Label2.Location = New System.Drawing.Point(244, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(603, 25)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Hitler party which came into power in 1933 is known as?"
        '
        'Qes4
        '
        Me.Qes4.BackgroundImage = CType(resources.GetObject("Qes4.BackgroundImage"), System.Drawing.Image)
        Me.Qes4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Qes4.Controls.Add(Me.vot4)
        Me.Qes4.Controls.Add(Me.Qes5)
        Me.Qes4.Controls.Add(Me.d4)
        Me.Qes4.Controls.Add(Me.c4)
        Me.Qes4.Controls.Add(Me.b4)
        Me.Qes4.Controls.Add(Me.a4)
        Me.Qes4.Controls.Add(Me.Label2)
        Me.Qes4.Location = New System.Drawing.Point(219, 65)
        Me.Qes4.Name = "Qes4"
        Me.Qes4.Size = New System.Drawing.Size(1133, 665)
        Me.Qes4.TabIndex = 36
        Me.Qes4.TabStop = False
        Me.Qes4.Text = "Qes1"
        '
        'Qes5
        '
        Me.Qes5.BackColor = System.Drawing.Color.Transparent
        Me.Qes5.Controls.Add(Me.vot5)
        Me.Qes5.Controls.Add(Me.Qes6)
        Me.Qes5.Controls.Add(Me.d5)
        Me.Qes5.Controls.Add(Me.c5)
        Me.Qes5.Controls.Add(Me.b5)
        Me.Qes5.Controls.Add(Me.a5)
        Me.Qes5.Controls.Add(Me.Label3)
        Me.Qes5.Location = New System.Drawing.Point(0, 0)
        Me.Qes5.Name = "Qes5"
        Me.Qes5.Size = New System.Drawing.Size(1133, 665)
        Me.Qes5.TabIndex = 15
        Me.Qes5.TabStop = False
        Me.Qes5.Text = "GroupBox1"
        Me.Qes5.Visible = False
        '
        'd5
        '
        Me.d5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d5.Location = New System.Drawing.Point(630, 368)
        Me.d5.Name = "d5"
        Me.d5.Size = New System.Drawing.Size(125, 50)
        Me.d5.TabIndex = 18
        Me.d5.Text = "Greek"
        Me.d5.UseVisualStyleBackColor = False
        '
        'c5
        '
        Me.c5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c5.Location = New System.Drawing.Point(268, 368)
        Me.c5.Name = "c5"
        Me.c5.Size = New System.Drawing.Size(125, 50)
        Me.c5.TabIndex = 17
        Me.c5.Text = "Egypt"
        Me.c5.UseVisualStyleBackColor = False
        '
        'b5
        '
        Me.b5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b5.Location = New System.Drawing.Point(630, 230)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(125, 50)
        Me.b5.TabIndex = 16
        Me.b5.Text = "France"
        Me.b5.UseVisualStyleBackColor = False
        '
        'a5
        '
        Me.a5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a5.Location = New System.Drawing.Point(268, 230)
        Me.a5.Name = "a5"
        Me.a5.Size = New System.Drawing.Size(125, 50)
        Me.a5.TabIndex = 15
        Me.a5.Text = "Britain"
        Me.a5.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Aqua
        Me.Label3.Location = New System.Drawing.Point(368, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(359, 25)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "First China War was fought with?"
        '
        'd4
        '
        Me.d4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d4.Location = New System.Drawing.Point(690, 370)
        Me.d4.Name = "d4"
        Me.d4.Size = New System.Drawing.Size(125, 50)
        Me.d4.TabIndex = 13
        Me.d4.Text = "Democratic"
        Me.d4.UseVisualStyleBackColor = False
        '
        'c4
        '
        Me.c4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c4.Location = New System.Drawing.Point(270, 370)
        Me.c4.Name = "c4"
        Me.c4.Size = New System.Drawing.Size(142, 50)
        Me.c4.TabIndex = 12
        Me.c4.Text = "Ku-Klux-Klan"
        Me.c4.UseVisualStyleBackColor = False
        '
        'b4
        '
        Me.b4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b4.Location = New System.Drawing.Point(690, 210)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(125, 50)
        Me.b4.TabIndex = 11
        Me.b4.Text = "Nazi"
        Me.b4.UseVisualStyleBackColor = False
        '
        'a4
        '
        Me.a4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a4.Location = New System.Drawing.Point(270, 210)
        Me.a4.Name = "a4"
        Me.a4.Size = New System.Drawing.Size(142, 50)
        Me.a4.TabIndex = 10
        Me.a4.Text = "Labour"
        Me.a4.UseVisualStyleBackColor = False
        '
        'Ph
        '
        Me.Ph.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Ph.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ph.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ph.Location = New System.Drawing.Point(1057, 12)
        Me.Ph.Name = "Ph"
        Me.Ph.Size = New System.Drawing.Size(101, 42)
        Me.Ph.TabIndex = 33
        Me.Ph.Text = "Ph. a Frnd"
        Me.Ph.UseVisualStyleBackColor = False
        Me.Ph.Visible = False
        '
        'Fifty1
        '
        Me.Fifty1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Fifty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fifty1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Fifty1.Location = New System.Drawing.Point(892, 13)
        Me.Fifty1.Name = "Fifty1"
        Me.Fifty1.Size = New System.Drawing.Size(80, 42)
        Me.Fifty1.TabIndex = 32
        Me.Fifty1.Text = "50-50"
        Me.Fifty1.UseVisualStyleBackColor = False
        Me.Fifty1.Visible = False
        '
        'Fifty
        '
        Me.Fifty.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Fifty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fifty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Fifty.Location = New System.Drawing.Point(592, 12)
        Me.Fifty.Name = "Fifty"
        Me.Fifty.Size = New System.Drawing.Size(80, 42)
        Me.Fifty.TabIndex = 31
        Me.Fifty.Text = "50-50"
        Me.Fifty.UseVisualStyleBackColor = False
        Me.Fifty.Visible = False
        '
        'Vote
        '
        Me.Vote.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Vote.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Vote.Location = New System.Drawing.Point(411, 13)
        Me.Vote.Name = "Vote"
        Me.Vote.Size = New System.Drawing.Size(80, 42)
        Me.Vote.TabIndex = 30
        Me.Vote.Text = "Vote"
        Me.Vote.UseVisualStyleBackColor = False
        Me.Vote.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.MenuText
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Items.AddRange(New Object() {vbTab, "", vbTab & "Q 25", vbTab & "Q 24", vbTab & "Q 23", vbTab & "Q 22", vbTab & "Q 21", "", "             * LEVEL 05 *", "", vbTab & "Q 20", vbTab & "Q 19", vbTab & "Q 18", vbTab & "Q 17", vbTab & "Q 16", vbTab & "Q 15", "", "             * LEVEL 04 *", "", vbTab & "Q 14", vbTab & "Q 13", vbTab & "Q 12", vbTab & "Q 11", vbTab & "Q 10", vbTab & "Q 09", "", "             * LEVEL 03 *", "", vbTab & "Q 08", vbTab & "Q 07", vbTab & "Q 06", vbTab & "Q 05", vbTab & "Q 04", "", "             * LEVEL 02 *", "", vbTab & "Q 03", vbTab & "Q 02", vbTab & "Q 01", "", "             * LEVEL 01 *", vbTab, vbTab, vbTab})
        Me.ListBox1.Location = New System.Drawing.Point(-2, -1)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.ScrollAlwaysVisible = True
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ListBox1.Size = New System.Drawing.Size(222, 740)
        Me.ListBox1.TabIndex = 28
        '
        'Marks
        '
        Me.Marks.AutoSize = True
        Me.Marks.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Marks.Location = New System.Drawing.Point(1318, 21)
        Me.Marks.Name = "Marks"
        Me.Marks.Size = New System.Drawing.Size(0, 24)
        Me.Marks.TabIndex = 34
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Red
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1183, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 25)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Score :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Font = New System.Drawing.Font("Showcard Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Magenta
        Me.Label9.Location = New System.Drawing.Point(66, 674)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 33)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "[[«"
        '
        'Ll1
        '
        Me.Ll1.AutoSize = True
        Me.Ll1.BackColor = System.Drawing.Color.Black
        Me.Ll1.Font = New System.Drawing.Font("Showcard Gothic", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ll1.ForeColor = System.Drawing.Color.Yellow
        Me.Ll1.Location = New System.Drawing.Point(152, 570)
        Me.Ll1.Name = "Ll1"
        Me.Ll1.Size = New System.Drawing.Size(44, 46)
        Me.Ll1.TabIndex = 38
        Me.Ll1.Text = "√"
        Me.Ll1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'lt1
        '
        Me.lt1.AutoSize = True
        Me.lt1.Font = New System.Drawing.Font("Showcard Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lt1.Location = New System.Drawing.Point(784, 27)
        Me.lt1.Name = "lt1"
        Me.lt1.Size = New System.Drawing.Size(0, 27)
        Me.lt1.TabIndex = 40
        '
        'Level2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.lt1)
        Me.Controls.Add(Me.Ll1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Marks)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Qes4)
        Me.Controls.Add(Me.Ph)
        Me.Controls.Add(Me.Fifty1)
        Me.Controls.Add(Me.Fifty)
        Me.Controls.Add(Me.Vote)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Level2"
        Me.Text = "Level 2"
        Me.Qes6.ResumeLayout(False)
        Me.Qes6.PerformLayout()
        Me.Qes7.ResumeLayout(False)
        Me.Qes7.PerformLayout()
        Me.Qes8.ResumeLayout(False)
        Me.Qes8.PerformLayout()
        Me.Qes4.ResumeLayout(False)
        Me.Qes4.PerformLayout()
        Me.Qes5.ResumeLayout(False)
        Me.Qes5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents vot3 As Label
    Friend WithEvents vot4 As Label
    Friend WithEvents d6 As Button
    Friend WithEvents c6 As Button
    Friend WithEvents b6 As Button
    Friend WithEvents a6 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents Qes6 As GroupBox
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents vot5 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Qes4 As GroupBox
    Friend WithEvents Qes5 As GroupBox
    Friend WithEvents d5 As Button
    Friend WithEvents c5 As Button
    Friend WithEvents b5 As Button
    Friend WithEvents a5 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents d4 As Button
    Friend WithEvents c4 As Button
    Friend WithEvents b4 As Button
    Friend WithEvents a4 As Button
    Friend WithEvents Ph As Button
    Friend WithEvents Fifty1 As Button
    Friend WithEvents Fifty As Button
    Friend WithEvents Vote As Button
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents Marks As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Qes7 As GroupBox
    Friend WithEvents vot7 As Label
    Friend WithEvents d7 As Button
    Friend WithEvents c7 As Button
    Friend WithEvents b7 As Button
    Friend WithEvents a7 As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents vot6 As Label
    Friend WithEvents Qes8 As GroupBox
    Friend WithEvents d8 As Button
    Friend WithEvents c8 As Button
    Friend WithEvents b8 As Button
    Friend WithEvents a8 As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents vot8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Ll1 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents lt1 As Label
End Class
