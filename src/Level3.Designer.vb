<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Level3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Level3))
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.vot10 = New System.Windows.Forms.Label()
        Me.Qes9 = New System.Windows.Forms.GroupBox()
        Me.vot9 = New System.Windows.Forms.Label()
        Me.Qes10 = New System.Windows.Forms.GroupBox()
        Me.Qes11 = New System.Windows.Forms.GroupBox()
        Me.vot11 = New System.Windows.Forms.Label()
        Me.Qes12 = New System.Windows.Forms.GroupBox()
        Me.Qes13 = New System.Windows.Forms.GroupBox()
        Me.Qes14 = New System.Windows.Forms.GroupBox()
        Me.vot14 = New System.Windows.Forms.Label()
        Me.d14 = New System.Windows.Forms.Button()
        Me.c14 = New System.Windows.Forms.Button()
        Me.b14 = New System.Windows.Forms.Button()
        Me.a14 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.vot13 = New System.Windows.Forms.Label()
        Me.d13 = New System.Windows.Forms.Button()
        Me.c13 = New System.Windows.Forms.Button()
        Me.b13 = New System.Windows.Forms.Button()
        Me.a13 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.vot12 = New System.Windows.Forms.Label()
        Me.d12 = New System.Windows.Forms.Button()
        Me.c12 = New System.Windows.Forms.Button()
        Me.b12 = New System.Windows.Forms.Button()
        Me.a12 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.vot3 = New System.Windows.Forms.Label()
        Me.d11 = New System.Windows.Forms.Button()
        Me.c11 = New System.Windows.Forms.Button()
        Me.b11 = New System.Windows.Forms.Button()
        Me.a11 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.d10 = New System.Windows.Forms.Button()
        Me.c10 = New System.Windows.Forms.Button()
        Me.b10 = New System.Windows.Forms.Button()
        Me.a10 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.d9 = New System.Windows.Forms.Button()
        Me.c9 = New System.Windows.Forms.Button()
        Me.b9 = New System.Windows.Forms.Button()
        Me.a9 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Ph = New System.Windows.Forms.Button()
        Me.Fifty1 = New System.Windows.Forms.Button()
        Me.Fifty = New System.Windows.Forms.Button()
        Me.Vote = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Marks = New System.Windows.Forms.Label()
        Me.Ll3 = New System.Windows.Forms.Label()
        Me.Ll2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lt1 = New System.Windows.Forms.Label()
        Me.Qes9.SuspendLayout()
        Me.Qes10.SuspendLayout()
        Me.Qes11.SuspendLayout()
        Me.Qes12.SuspendLayout()
        Me.Qes13.SuspendLayout()
        Me.Qes14.SuspendLayout()
        Me.SuspendLayout()
        '
        'vot10
        '
        Me.vot10.AutoSize = True
        Me.vot10.BackColor = System.Drawing.Color.Transparent
        Me.vot10.ForeColor = System.Drawing.Color.Transparent
        Me.vot10.Location = New System.Drawing.Point(12, 16)
        Me.vot10.Name = "vot10"
        Me.vot10.Size = New System.Drawing.Size(39, 13)
        Me.vot10.TabIndex = 20
        Me.vot10.Text = "Label5"
        Me.vot10.Visible = False
        '
        'Qes9
        '
        Me.Qes9.BackgroundImage = CType(resources.GetObject("Qes9.BackgroundImage"), System.Drawing.Image)
        Me.Qes9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Qes9.Controls.Add(Me.vot9)
        Me.Qes9.Controls.Add(Me.Qes10)
        Me.Qes9.Controls.Add(Me.d9)
        Me.Qes9.Controls.Add(Me.c9)
        Me.Qes9.Controls.Add(Me.b9)
        Me.Qes9.Controls.Add(Me.a9)
        Me.Qes9.Controls.Add(Me.Label2)
        Me.Qes9.Location = New System.Drawing.Point(217, 64)
        Me.Qes9.Name = "Qes9"
        Me.Qes9.Size = New System.Drawing.Size(1135, 667)
        Me.Qes9.TabIndex = 45
        Me.Qes9.TabStop = False
        Me.Qes9.Text = "Qes9"
        '
        'vot9
        '
        Me.vot9.AutoSize = True
        Me.vot9.BackColor = System.Drawing.Color.Transparent
        Me.vot9.ForeColor = System.Drawing.Color.Transparent
        Me.vot9.Location = New System.Drawing.Point(10, 20)
        Me.vot9.Name = "vot9"
        Me.vot9.Size = New System.Drawing.Size(39, 13)
        Me.vot9.TabIndex = 16
        Me.vot9.Text = "Label5"
        '
        'Qes10
        '
        Me.Qes10.BackColor = System.Drawing.Color.Transparent
        Me.Qes10.Controls.Add(Me.vot10)
        Me.Qes10.Controls.Add(Me.Qes11)
        Me.Qes10.Controls.Add(Me.d10)
        Me.Qes10.Controls.Add(Me.c10)
        Me.Qes10.Controls.Add(Me.b10)
        Me.Qes10.Controls.Add(Me.a10)
        Me.Qes10.Controls.Add(Me.Label3)
        Me.Qes10.Location = New System.Drawing.Point(0, 0)
        Me.Qes10.Name = "Qes10"
        Me.Qes10.Size = New System.Drawing.Size(1135, 667)
        Me.Qes10.TabIndex = 15
        Me.Qes10.TabStop = False
        Me.Qes10.Text = "GroupBox1"
        Me.Qes10.Visible = False
        '
        'Qes11
        '
        Me.Qes11.Controls.Add(Me.vot11)
        Me.Qes11.Controls.Add(Me.Qes12)
        Me.Qes11.Controls.Add(Me.vot3)
        Me.Qes11.Controls.Add(Me.d11)
        Me.Qes11.Controls.Add(Me.c11)
        Me.Qes11.Controls.Add(Me.b11)
        Me.Qes11.Controls.Add(Me.a11)
        Me.Qes11.Controls.Add(Me.Label4)
        Me.Qes11.Location = New System.Drawing.Point(0, 0)
        Me.Qes11.Name = "Qes11"
        Me.Qes11.Size = New System.Drawing.Size(1135, 667)
        Me.Qes11.TabIndex = 19
        Me.Qes11.TabStop = False
        Me.Qes11.Text = "Qes6"
        Me.Qes11.Visible = False
        '
        'vot11
        '
        Me.vot11.AutoSize = True
        Me.vot11.BackColor = System.Drawing.Color.Transparent
        Me.vot11.ForeColor = System.Drawing.Color.Transparent
        Me.vot11.Location = New System.Drawing.Point(20, 28)
        Me.vot11.Name = "vot11"
        Me.vot11.Size = New System.Drawing.Size(39, 13)
        Me.vot11.TabIndex = 30
        Me.vot11.Text = "Label5"
        Me.vot11.Visible = False
        '
        'Qes12
        '
        Me.Qes12.Controls.Add(Me.Qes13)
        Me.Qes12.Controls.Add(Me.vot12)
        Me.Qes12.Controls.Add(Me.d12)
        Me.Qes12.Controls.Add(Me.c12)
        Me.Qes12.Controls.Add(Me.b12)
        Me.Qes12.Controls.Add(Me.a12)
        Me.Qes12.Controls.Add(Me.Label5)
        Me.Qes12.Location = New System.Drawing.Point(0, 0)
        Me.Qes12.Name = "Qes12"
        Me.Qes12.Size = New System.Drawing.Size(1135, 667)
        Me.Qes12.TabIndex = 25
        Me.Qes12.TabStop = False
        Me.Qes12.Text = "Qes12"
        Me.Qes12.Visible = False
        '
        'Qes13
        '
        Me.Qes13.Controls.Add(Me.Qes14)
        Me.Qes13.Controls.Add(Me.vot13)
        Me.Qes13.Controls.Add(Me.d13)
        Me.Qes13.Controls.Add(Me.c13)
        Me.Qes13.Controls.Add(Me.b13)
        Me.Qes13.Controls.Add(Me.a13)
        Me.Qes13.Controls.Add(Me.Label6)
        Me.Qes13.Location = New System.Drawing.Point(0, 0)
        Me.Qes13.Name = "Qes13"
        Me.Qes13.Size = New System.Drawing.Size(1135, 667)
        Me.Qes13.TabIndex = 30
        Me.Qes13.TabStop = False
        Me.Qes13.Text = "Qes8"
        Me.Qes13.Visible = False
        '
        'Qes14
        '
        Me.Qes14.Controls.Add(Me.vot14)
        Me.Qes14.Controls.Add(Me.d14)
        Me.Qes14.Controls.Add(Me.c14)
        Me.Qes14.Controls.Add(Me.b14)
        Me.Qes14.Controls.Add(Me.a14)
        Me.Qes14.Controls.Add(Me.Label8)
        Me.Qes14.Location = New System.Drawing.Point(0, 0)
        Me.Qes14.Name = "Qes14"
        Me.Qes14.Size = New System.Drawing.Size(1135, 667)
        Me.Qes14.TabIndex = 35
        Me.Qes14.TabStop = False
        Me.Qes14.Text = "Qes14"
        Me.Qes14.Visible = False
        '
        'vot14
        '
        Me.vot14.AutoSize = True
        Me.vot14.BackColor = System.Drawing.Color.Transparent
        Me.vot14.ForeColor = System.Drawing.Color.Transparent
        Me.vot14.Location = New System.Drawing.Point(9, 20)
        Me.vot14.Name = "vot14"
        Me.vot14.Size = New System.Drawing.Size(39, 13)
        Me.vot14.TabIndex = 34
        Me.vot14.Text = "Label5"
        Me.vot14.Visible = False
        '
        'd14
        '
        Me.d14.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d14.Location = New System.Drawing.Point(690, 370)
        Me.d14.Name = "d14"
        Me.d14.Size = New System.Drawing.Size(125, 50)
        Me.d14.TabIndex = 33
        Me.d14.Text = "England"
        Me.d14.UseVisualStyleBackColor = False
        '
        'c14
        '
        Me.c14.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c14.Location = New System.Drawing.Point(270, 370)
        Me.c14.Name = "c14"
        Me.c14.Size = New System.Drawing.Size(125, 50)
        Me.c14.TabIndex = 32
        Me.c14.Text = "Philippines"
        Me.c14.UseVisualStyleBackColor = False
        '
        'b14
        '
        Me.b14.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b14.Location = New System.Drawing.Point(690, 210)
        Me.b14.Name = "b14"
        Me.b14.Size = New System.Drawing.Size(141, 50)
        Me.b14.TabIndex = 31
        Me.b14.Text = "United States"
        Me.b14.UseVisualStyleBackColor = False
        '
        'a14
        '
        Me.a14.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a14.Location = New System.Drawing.Point(270, 210)
        Me.a14.Name = "a14"
        Me.a14.Size = New System.Drawing.Size(125, 50)
        Me.a14.TabIndex = 30
        Me.a14.Text = "France"
        Me.a14.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Aqua
        Me.Label8.Location = New System.Drawing.Point(378, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(343, 25)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Where was the yo-yo invented?"
        '
        'vot13
        '
        Me.vot13.AutoSize = True
        Me.vot13.BackColor = System.Drawing.Color.Transparent
        Me.vot13.ForeColor = System.Drawing.Color.Transparent
        Me.vot13.Location = New System.Drawing.Point(9, 20)
        Me.vot13.Name = "vot13"
        Me.vot13.Size = New System.Drawing.Size(39, 13)
        Me.vot13.TabIndex = 34
        Me.vot13.Text = "Label5"
        Me.vot13.Visible = False
        '
        'd13
        '
        Me.d13.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d13.Location = New System.Drawing.Point(690, 370)
        Me.d13.Name = "d13"
        Me.d13.Size = New System.Drawing.Size(125, 50)
        Me.d13.TabIndex = 33
        Me.d13.Text = "Parachute"
        Me.d13.UseVisualStyleBackColor = False
        '
        'c13
        '
        Me.c13.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c13.Location = New System.Drawing.Point(270, 370)
        Me.c13.Name = "c13"
        Me.c13.Size = New System.Drawing.Size(125, 50)
        Me.c13.TabIndex = 32
        Me.c13.Text = "Race cars"
        Me.c13.UseVisualStyleBackColor = False
        '
        'b13
        '
        Me.b13.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b13.Location = New System.Drawing.Point(690, 210)
        Me.b13.Name = "b13"
        Me.b13.Size = New System.Drawing.Size(125, 50)
        Me.b13.TabIndex = 31
        Me.b13.Text = "Ladders"
        Me.b13.UseVisualStyleBackColor = False
        '
        'a13
        '
        Me.a13.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a13.Location = New System.Drawing.Point(270, 210)
        Me.a13.Name = "a13"
        Me.a13.Size = New System.Drawing.Size(125, 50)
        Me.a13.TabIndex = 30
        Me.a13.Text = "Dynamite"
        Me.a13.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Aqua
        Me.Label6.Location = New System.Drawing.Point(268, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(565, 25)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "What invention caused many deaths while testing it?"
        '
        'vot12
        '
        Me.vot12.AutoSize = True
        Me.vot12.BackColor = System.Drawing.Color.Transparent
        Me.vot12.ForeColor = System.Drawing.Color.Transparent
        Me.vot12.Location = New System.Drawing.Point(18, 21)
        Me.vot12.Name = "vot12"
        Me.vot12.Size = New System.Drawing.Size(39, 13)
        Me.vot12.TabIndex = 29
        Me.vot12.Text = "Label5"
        Me.vot12.Visible = False
        '
        'd12
        '
        Me.d12.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d12.Location = New System.Drawing.Point(690, 370)
        Me.d12.Name = "d12"
        Me.d12.Size = New System.Drawing.Size(157, 61)
        Me.d12.TabIndex = 28
        Me.d12.Text = "Rotary steam engine"
        Me.d12.UseVisualStyleBackColor = False
        '
        'c12
        '
        Me.c12.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c12.Location = New System.Drawing.Point(270, 370)
        Me.c12.Name = "c12"
        Me.c12.Size = New System.Drawing.Size(157, 50)
        Me.c12.TabIndex = 27
        Me.c12.Text = "Hot air balloon"
        Me.c12.UseVisualStyleBackColor = False
        '
        'b12
        '
        Me.b12.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b12.Location = New System.Drawing.Point(690, 210)
        Me.b12.Name = "b12"
        Me.b12.Size = New System.Drawing.Size(157, 50)
        Me.b12.TabIndex = 26
        Me.b12.Text = "Steam boat"
        Me.b12.UseVisualStyleBackColor = False
        '
        'a12
        '
        Me.a12.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a12.Location = New System.Drawing.Point(270, 210)
        Me.a12.Name = "a12"
        Me.a12.Size = New System.Drawing.Size(157, 50)
        Me.a12.TabIndex = 25
        Me.a12.Text = "Diving bell"
        Me.a12.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Aqua
        Me.Label5.Location = New System.Drawing.Point(415, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(306, 25)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "What James Watt invented?"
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
        'd11
        '
        Me.d11.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d11.Location = New System.Drawing.Point(690, 370)
        Me.d11.Name = "d11"
        Me.d11.Size = New System.Drawing.Size(125, 50)
        Me.d11.TabIndex = 23
        Me.d11.Text = "Write"
        Me.d11.UseVisualStyleBackColor = False
        '
        'c11
        '
        Me.c11.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c11.Location = New System.Drawing.Point(270, 370)
        Me.c11.Name = "c11"
        Me.c11.Size = New System.Drawing.Size(125, 50)
        Me.c11.TabIndex = 22
        Me.c11.Text = "Bicc"
        Me.c11.UseVisualStyleBackColor = False
        '
        'b11
        '
        Me.b11.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b11.Location = New System.Drawing.Point(690, 210)
        Me.b11.Name = "b11"
        Me.b11.Size = New System.Drawing.Size(125, 50)
        Me.b11.TabIndex = 21
        Me.b11.Text = "Waterman "
        Me.b11.UseVisualStyleBackColor = False
        '
        'a11
        '
        Me.a11.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a11.Location = New System.Drawing.Point(270, 210)
        Me.a11.Name = "a11"
        Me.a11.Size = New System.Drawing.Size(125, 50)
        Me.a11.TabIndex = 20
        Me.a11.Text = "Biro "
        Me.a11.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Aqua
        Me.Label4.Location = New System.Drawing.Point(266, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(549, 25)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "The BALLPOINT PEN .... Invented by ..... brothers?"
        '
        'd10
        '
        Me.d10.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d10.Location = New System.Drawing.Point(690, 370)
        Me.d10.Name = "d10"
        Me.d10.Size = New System.Drawing.Size(143, 50)
        Me.d10.TabIndex = 18
        Me.d10.Text = "Rabindranath Tagore" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.d10.UseVisualStyleBackColor = False
        '
        'c10
        '
        Me.c10.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c10.Location = New System.Drawing.Point(270, 370)
        Me.c10.Name = "c10"
        Me.c10.Size = New System.Drawing.Size(143, 50)
        Me.c10.TabIndex = 17
        Me.c10.Text = "Bankim Chandra Chattopadhyay"
        Me.c10.UseVisualStyleBackColor = False
        '
        'b10
        '
        Me.b10.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b10.Location = New System.Drawing.Point(690, 210)
        Me.b10.Name = "b10"
        Me.b10.Size = New System.Drawing.Size(143, 50)
        Me.b10.TabIndex = 16
        Me.b10.Text = "Mohammad Iqbal"
        Me.b10.UseVisualStyleBackColor = False
        '
        'a10
        '
        Me.a10.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a10.Location = New System.Drawing.Point(270, 210)
        Me.a10.Name = "a10"
        Me.a10.Size = New System.Drawing.Size(143, 50)
        Me.a10.TabIndex = 15
        Me.a10.Text = "Jaidev"
        Me.a10.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Aqua
        Me.Label3.Location = New System.Drawing.Point(248, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(605, 25)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Who composed the famous song 'Sare Jahan SeAchha'?"
        '
        'd9
        '
        Me.d9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d9.Location = New System.Drawing.Point(690, 370)
        Me.d9.Name = "d9"
        Me.d9.Size = New System.Drawing.Size(125, 50)
        Me.d9.TabIndex = 13
        Me.d9.Text = "Gita"
        Me.d9.UseVisualStyleBackColor = False
        '
        'c9
        '
        Me.c9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c9.Location = New System.Drawing.Point(270, 370)
        Me.c9.Name = "c9"
        Me.c9.Size = New System.Drawing.Size(142, 50)
        Me.c9.TabIndex = 12
        Me.c9.Text = "Zend Avesta"
        Me.c9.UseVisualStyleBackColor = False
        '
        'b9
        '
        Me.b9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b9.Location = New System.Drawing.Point(690, 210)
        Me.b9.Name = "b9"
        Me.b9.Size = New System.Drawing.Size(125, 50)
        Me.b9.TabIndex = 11
        Me.b9.Text = "Bible"
        Me.b9.UseVisualStyleBackColor = False
        '
        'a9
        '
        Me.a9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a9.Location = New System.Drawing.Point(270, 210)
        Me.a9.Name = "a9"
        Me.a9.Size = New System.Drawing.Size(142, 50)
        Me.a9.TabIndex = 10
        Me.a9.Text = "Torah"
        Me.a9.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Aqua
        Me.Label2.Location = New System.Drawing.Point(405, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(290, 25)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "The book of Parsis is .....?"
        '
        'Ph
        '
        Me.Ph.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Ph.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ph.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ph.Location = New System.Drawing.Point(1024, 15)
        Me.Ph.Name = "Ph"
        Me.Ph.Size = New System.Drawing.Size(101, 42)
        Me.Ph.TabIndex = 42
        Me.Ph.Text = "Ph. a Frnd"
        Me.Ph.UseVisualStyleBackColor = False
        Me.Ph.Visible = False
        '
        'Fifty1
        '
        Me.Fifty1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Fifty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fifty1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Fifty1.Location = New System.Drawing.Point(858, 15)
        Me.Fifty1.Name = "Fifty1"
        Me.Fifty1.Size = New System.Drawing.Size(80, 42)
        Me.Fifty1.TabIndex = 41
        Me.Fifty1.Text = "50-50"
        Me.Fifty1.UseVisualStyleBackColor = False
        Me.Fifty1.Visible = False
        '
        'Fifty
        '
        Me.Fifty.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Fifty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fifty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Fifty.Location = New System.Drawing.Point(590, 15)
        Me.Fifty.Name = "Fifty"
        Me.Fifty.Size = New System.Drawing.Size(80, 42)
        Me.Fifty.TabIndex = 40
        Me.Fifty.Text = "50-50"
        Me.Fifty.UseVisualStyleBackColor = False
        Me.Fifty.Visible = False
        '
        'Vote
        '
        Me.Vote.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Vote.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Vote.Location = New System.Drawing.Point(432, 17)
        Me.Vote.Name = "Vote"
        Me.Vote.Size = New System.Drawing.Size(80, 42)
        Me.Vote.TabIndex = 39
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
        Me.ListBox1.Items.AddRange(New Object() {"" & Global.Microsoft.VisualBasic.ChrW(9), "", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 25", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 24", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 23", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 22", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 21", "", "             * LEVEL 05 *", "", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 20", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 19", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 18", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 17", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 16", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 15", "", "             * LEVEL 04 *", "", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 14", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 13", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 12", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 11", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 10", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 09", "", "             * LEVEL 03 *", "", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 08", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 07", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 06", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 05", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 04", "", "             * LEVEL 02 *", "", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 03", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 02", "" & Global.Microsoft.VisualBasic.ChrW(9) & "Q 01", "", "             * LEVEL 01 *", "" & Global.Microsoft.VisualBasic.ChrW(9), "" & Global.Microsoft.VisualBasic.ChrW(9), "" & Global.Microsoft.VisualBasic.ChrW(9)})
        Me.ListBox1.Location = New System.Drawing.Point(-2, -1)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(222, 740)
        Me.ListBox1.TabIndex = 37
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Red
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1197, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 25)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Score :"
        '
        'Marks
        '
        Me.Marks.AutoSize = True
        Me.Marks.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Marks.Location = New System.Drawing.Point(1314, 25)
        Me.Marks.Name = "Marks"
        Me.Marks.Size = New System.Drawing.Size(0, 24)
        Me.Marks.TabIndex = 43
        '
        'Ll3
        '
        Me.Ll3.AutoSize = True
        Me.Ll3.BackColor = System.Drawing.Color.Black
        Me.Ll3.Font = New System.Drawing.Font("Showcard Gothic", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ll3.ForeColor = System.Drawing.Color.Aqua
        Me.Ll3.Location = New System.Drawing.Point(167, 329)
        Me.Ll3.Name = "Ll3"
        Me.Ll3.Size = New System.Drawing.Size(44, 46)
        Me.Ll3.TabIndex = 35
        Me.Ll3.Text = "√"
        Me.Ll3.Visible = False
        '
        'Ll2
        '
        Me.Ll2.AutoSize = True
        Me.Ll2.BackColor = System.Drawing.Color.Black
        Me.Ll2.Font = New System.Drawing.Font("Showcard Gothic", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ll2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ll2.Location = New System.Drawing.Point(167, 460)
        Me.Ll2.Name = "Ll2"
        Me.Ll2.Size = New System.Drawing.Size(44, 46)
        Me.Ll2.TabIndex = 46
        Me.Ll2.Text = "√"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Font = New System.Drawing.Font("Showcard Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Magenta
        Me.Label9.Location = New System.Drawing.Point(67, 674)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 33)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "[[«"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Black
        Me.Label10.Font = New System.Drawing.Font("Showcard Gothic", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Yellow
        Me.Label10.Location = New System.Drawing.Point(167, 570)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 46)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "√"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'lt1
        '
        Me.lt1.AutoSize = True
        Me.lt1.Font = New System.Drawing.Font("Showcard Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lt1.Location = New System.Drawing.Point(764, 30)
        Me.lt1.Name = "lt1"
        Me.lt1.Size = New System.Drawing.Size(0, 27)
        Me.lt1.TabIndex = 48
        '
        'Level3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Aqua
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.lt1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Ll2)
        Me.Controls.Add(Me.Ll3)
        Me.Controls.Add(Me.Marks)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Qes9)
        Me.Controls.Add(Me.Ph)
        Me.Controls.Add(Me.Fifty1)
        Me.Controls.Add(Me.Fifty)
        Me.Controls.Add(Me.Vote)
        Me.Controls.Add(Me.ListBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Level3"
        Me.Text = "Level3"
        Me.Qes9.ResumeLayout(False)
        Me.Qes9.PerformLayout()
        Me.Qes10.ResumeLayout(False)
        Me.Qes10.PerformLayout()
        Me.Qes11.ResumeLayout(False)
        Me.Qes11.PerformLayout()
        Me.Qes12.ResumeLayout(False)
        Me.Qes12.PerformLayout()
        Me.Qes13.ResumeLayout(False)
        Me.Qes13.PerformLayout()
        Me.Qes14.ResumeLayout(False)
        Me.Qes14.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents vot10 As Label
    Friend WithEvents Qes9 As GroupBox
    Friend WithEvents vot9 As Label
    Friend WithEvents Qes10 As GroupBox
    Friend WithEvents Qes11 As GroupBox
    Friend WithEvents vot11 As Label
    Friend WithEvents Qes12 As GroupBox
    Friend WithEvents Qes13 As GroupBox
    Friend WithEvents vot13 As Label
    Friend WithEvents d13 As Button
    Friend WithEvents c13 As Button
    Friend WithEvents b13 As Button
    Friend WithEvents a13 As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents vot12 As Label
    Friend WithEvents d12 As Button
    Friend WithEvents c12 As Button
    Friend WithEvents b12 As Button
    Friend WithEvents a12 As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents vot3 As Label
    Friend WithEvents d11 As Button
    Friend WithEvents c11 As Button
    Friend WithEvents b11 As Button
    Friend WithEvents a11 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents d10 As Button
    Friend WithEvents c10 As Button
    Friend WithEvents b10 As Button
    Friend WithEvents a10 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents d9 As Button
    Friend WithEvents c9 As Button
    Friend WithEvents b9 As Button
    Friend WithEvents a9 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Ph As Button
    Friend WithEvents Fifty1 As Button
    Friend WithEvents Fifty As Button
    Friend WithEvents Vote As Button
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Marks As Label
    Friend WithEvents Qes14 As GroupBox
    Friend WithEvents vot14 As Label
    Friend WithEvents d14 As Button
    Friend WithEvents c14 As Button
    Friend WithEvents b14 As Button
    Friend WithEvents a14 As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents Ll3 As Label
    Friend WithEvents Ll2 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents lt1 As Label
End Class
