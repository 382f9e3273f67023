<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Level4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Level4))
        Me.vot3 = New System.Windows.Forms.Label()
        Me.vot18 = New System.Windows.Forms.Label()
        Me.d18 = New System.Windows.Forms.Button()
        Me.c18 = New System.Windows.Forms.Button()
        Me.c17 = New System.Windows.Forms.Button()
        Me.b17 = New System.Windows.Forms.Button()
        Me.a17 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.d16 = New System.Windows.Forms.Button()
        Me.c16 = New System.Windows.Forms.Button()
        Me.b16 = New System.Windows.Forms.Button()
        Me.a16 = New System.Windows.Forms.Button()
        Me.d17 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.c15 = New System.Windows.Forms.Button()
        Me.b15 = New System.Windows.Forms.Button()
        Me.Qes19 = New System.Windows.Forms.GroupBox()
        Me.Qes20 = New System.Windows.Forms.GroupBox()
        Me.vot20 = New System.Windows.Forms.Label()
        Me.d20 = New System.Windows.Forms.Button()
        Me.c20 = New System.Windows.Forms.Button()
        Me.b20 = New System.Windows.Forms.Button()
        Me.a20 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.vot19 = New System.Windows.Forms.Label()
        Me.d19 = New System.Windows.Forms.Button()
        Me.c19 = New System.Windows.Forms.Button()
        Me.b19 = New System.Windows.Forms.Button()
        Me.a19 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.a15 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Ph = New System.Windows.Forms.Button()
        Me.Fifty1 = New System.Windows.Forms.Button()
        Me.Fifty = New System.Windows.Forms.Button()
        Me.Vote = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.d15 = New System.Windows.Forms.Button()
        Me.Marks = New System.Windows.Forms.Label()
        Me.b18 = New System.Windows.Forms.Button()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.vot16 = New System.Windows.Forms.Label()
        Me.Qes15 = New System.Windows.Forms.GroupBox()
        Me.vot15 = New System.Windows.Forms.Label()
        Me.Qes16 = New System.Windows.Forms.GroupBox()
        Me.Qes17 = New System.Windows.Forms.GroupBox()
        Me.vot17 = New System.Windows.Forms.Label()
        Me.Qes18 = New System.Windows.Forms.GroupBox()
        Me.a18 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Ll3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lt1 = New System.Windows.Forms.Label()
        Me.Qes19.SuspendLayout()
        Me.Qes20.SuspendLayout()
        Me.Qes15.SuspendLayout()
        Me.Qes16.SuspendLayout()
        Me.Qes17.SuspendLayout()
        Me.Qes18.SuspendLayout()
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
        'vot18
        '
        Me.vot18.AutoSize = True
        Me.vot18.BackColor = System.Drawing.Color.Transparent
        Me.vot18.ForeColor = System.Drawing.Color.Transparent
        Me.vot18.Location = New System.Drawing.Point(18, 21)
        Me.vot18.Name = "vot18"
        Me.vot18.Size = New System.Drawing.Size(10, 13)
        Me.vot18.TabIndex = 29
        Me.vot18.Text = "."
        Me.vot18.Visible = False
        '
        'd18
        '
        Me.d18.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d18.Location = New System.Drawing.Point(690, 370)
        Me.d18.Name = "d18"
        Me.d18.Size = New System.Drawing.Size(157, 61)
        Me.d18.TabIndex = 28
        Me.d18.Text = "Prolog"
        Me.d18.UseVisualStyleBackColor = False
        '
        'c18
        '
        Me.c18.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c18.Location = New System.Drawing.Point(270, 370)
        Me.c18.Name = "c18"
        Me.c18.Size = New System.Drawing.Size(157, 50)
        Me.c18.TabIndex = 27
        Me.c18.Text = "Python"
        Me.c18.UseVisualStyleBackColor = False
        '
        'c17
        '
        Me.c17.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c17.Location = New System.Drawing.Point(270, 370)
        Me.c17.Name = "c17"
        Me.c17.Size = New System.Drawing.Size(125, 50)
        Me.c17.TabIndex = 22
        Me.c17.Text = "Eik Cloner"
        Me.c17.UseVisualStyleBackColor = False
        '
        'b17
        '
        Me.b17.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b17.Location = New System.Drawing.Point(690, 210)
        Me.b17.Name = "b17"
        Me.b17.Size = New System.Drawing.Size(125, 50)
        Me.b17.TabIndex = 21
        Me.b17.Text = "Creeper"
        Me.b17.UseVisualStyleBackColor = False
        '
        'a17
        '
        Me.a17.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a17.Location = New System.Drawing.Point(270, 210)
        Me.a17.Name = "a17"
        Me.a17.Size = New System.Drawing.Size(125, 50)
        Me.a17.TabIndex = 20
        Me.a17.Text = "Rabbit"
        Me.a17.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Aqua
        Me.Label4.Location = New System.Drawing.Point(332, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(398, 25)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "First Computer virus is know as .... ?"
        '
        'd16
        '
        Me.d16.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d16.Location = New System.Drawing.Point(690, 370)
        Me.d16.Name = "d16"
        Me.d16.Size = New System.Drawing.Size(143, 50)
        Me.d16.TabIndex = 18
        Me.d16.Text = "64 bit"
        Me.d16.UseVisualStyleBackColor = False
        '
        'c16
        '
        Me.c16.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c16.Location = New System.Drawing.Point(270, 370)
        Me.c16.Name = "c16"
        Me.c16.Size = New System.Drawing.Size(143, 50)
        Me.c16.TabIndex = 17
        Me.c16.Text = "128 bit"
        Me.c16.UseVisualStyleBackColor = False
        '
        'b16
        '
        Me.b16.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b16.Location = New System.Drawing.Point(690, 210)
        Me.b16.Name = "b16"
        Me.b16.Size = New System.Drawing.Size(143, 50)
        Me.b16.TabIndex = 16
        Me.b16.Text = "6 bit"
        Me.b16.UseVisualStyleBackColor = False
        '
        'a16
        '
        Me.a16.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a16.Location = New System.Drawing.Point(270, 210)
        Me.a16.Name = "a16"
        Me.a16.Size = New System.Drawing.Size(143, 50)
        Me.a16.TabIndex = 15
        Me.a16.Text = "32 bit"
        Me.a16.UseVisualStyleBackColor = False
        '
        'd17
        '
        Me.d17.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d17.Location = New System.Drawing.Point(690, 370)
        Me.d17.Name = "d17"
        Me.d17.Size = New System.Drawing.Size(125, 50)
        Me.d17.TabIndex = 23
        Me.d17.Text = "SCA Virus"
        Me.d17.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Aqua
        Me.Label3.Location = New System.Drawing.Point(296, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(505, 25)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Number of bit used used by the IPv6 address ?"
        '
        'c15
        '
        Me.c15.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c15.Location = New System.Drawing.Point(270, 370)
        Me.c15.Name = "c15"
        Me.c15.Size = New System.Drawing.Size(142, 50)
        Me.c15.TabIndex = 12
        Me.c15.Text = "Record"
        Me.c15.UseVisualStyleBackColor = False
        '
        'b15
        '
        Me.b15.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b15.Location = New System.Drawing.Point(690, 210)
        Me.b15.Name = "b15"
        Me.b15.Size = New System.Drawing.Size(125, 50)
        Me.b15.TabIndex = 11
        Me.b15.Text = "Field"
        Me.b15.UseVisualStyleBackColor = False
        '
        'Qes19
        '
        Me.Qes19.Controls.Add(Me.Qes20)
        Me.Qes19.Controls.Add(Me.vot19)
        Me.Qes19.Controls.Add(Me.d19)
        Me.Qes19.Controls.Add(Me.c19)
        Me.Qes19.Controls.Add(Me.b19)
        Me.Qes19.Controls.Add(Me.a19)
        Me.Qes19.Controls.Add(Me.Label6)
        Me.Qes19.Location = New System.Drawing.Point(0, 0)
        Me.Qes19.Name = "Qes19"
        Me.Qes19.Size = New System.Drawing.Size(1135, 675)
        Me.Qes19.TabIndex = 30
        Me.Qes19.TabStop = False
        Me.Qes19.Text = "Qes19"
        Me.Qes19.Visible = False
        '
        'Qes20
        '
        Me.Qes20.Controls.Add(Me.vot20)
        Me.Qes20.Controls.Add(Me.d20)
        Me.Qes20.Controls.Add(Me.c20)
        Me.Qes20.Controls.Add(Me.b20)
        Me.Qes20.Controls.Add(Me.a20)
        Me.Qes20.Controls.Add(Me.Label8)
        Me.Qes20.Location = New System.Drawing.Point(0, 0)
        Me.Qes20.Name = "Qes20"
        Me.Qes20.Size = New System.Drawing.Size(1135, 675)
        Me.Qes20.TabIndex = 35
        Me.Qes20.TabStop = False
        Me.Qes20.Text = "Qes20"
        Me.Qes20.Visible = False
        '
        'vot20
        '
        Me.vot20.AutoSize = True
        Me.vot20.BackColor = System.Drawing.Color.Transparent
        Me.vot20.ForeColor = System.Drawing.Color.Transparent
        Me.vot20.Location = New System.Drawing.Point(9, 20)
        Me.vot20.Name = "vot20"
        Me.vot20.Size = New System.Drawing.Size(10, 13)
        Me.vot20.TabIndex = 34
        Me.vot20.Text = "."
        Me.vot20.Visible = False
        '
        'd20
        '
        Me.d20.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d20.Location = New System.Drawing.Point(690, 370)
        Me.d20.Name = "d20"
        Me.d20.Size = New System.Drawing.Size(222, 50)
        Me.d20.TabIndex = 33
        Me.d20.Text = "Vijay Bhatkar"
        Me.d20.UseVisualStyleBackColor = False
        '
        'c20
        '
        Me.c20.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c20.Location = New System.Drawing.Point(270, 370)
        Me.c20.Name = "c20"
        Me.c20.Size = New System.Drawing.Size(222, 50)
        Me.c20.TabIndex = 32
        Me.c20.Text = "Jayant Naralikar"
        Me.c20.UseVisualStyleBackColor = False
        '
        'b20
        '
        Me.b20.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b20.Location = New System.Drawing.Point(690, 210)
        Me.b20.Name = "b20"
        Me.b20.Size = New System.Drawing.Size(222, 50)
        Me.b20.TabIndex = 31
        Me.b20.Text = "Nandan Nilekani"
        Me.b20.UseVisualStyleBackColor = False
        '
        'a20
        '
        Me.a20.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a20.Location = New System.Drawing.Point(270, 210)
        Me.a20.Name = "a20"
        Me.a20.Size = New System.Drawing.Size(222, 50)
        Me.a20.TabIndex = 30
        Me.a20.Text = "Raghunath Mashelkar"
        Me.a20.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Aqua
        Me.Label8.Location = New System.Drawing.Point(265, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(651, 25)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Who is also known as  the father of indian Supercomputing ?"
        '
        'vot19
        '
        Me.vot19.AutoSize = True
        Me.vot19.BackColor = System.Drawing.Color.Transparent
        Me.vot19.ForeColor = System.Drawing.Color.Transparent
        Me.vot19.Location = New System.Drawing.Point(9, 20)
        Me.vot19.Name = "vot19"
        Me.vot19.Size = New System.Drawing.Size(10, 13)
        Me.vot19.TabIndex = 34
        Me.vot19.Text = "."
        Me.vot19.Visible = False
        '
        'd19
        '
        Me.d19.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d19.Location = New System.Drawing.Point(690, 370)
        Me.d19.Name = "d19"
        Me.d19.Size = New System.Drawing.Size(125, 50)
        Me.d19.TabIndex = 33
        Me.d19.Text = "Win. XP"
        Me.d19.UseVisualStyleBackColor = False
        '
        'c19
        '
        Me.c19.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c19.Location = New System.Drawing.Point(270, 370)
        Me.c19.Name = "c19"
        Me.c19.Size = New System.Drawing.Size(125, 50)
        Me.c19.TabIndex = 32
        Me.c19.Text = "Linux"
        Me.c19.UseVisualStyleBackColor = False
        '
        'b19
        '
        Me.b19.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b19.Location = New System.Drawing.Point(690, 210)
        Me.b19.Name = "b19"
        Me.b19.Size = New System.Drawing.Size(125, 50)
        Me.b19.TabIndex = 31
        Me.b19.Text = "Mac"
        Me.b19.UseVisualStyleBackColor = False
        '
        'a19
        '
        Me.a19.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a19.Location = New System.Drawing.Point(270, 210)
        Me.a19.Name = "a19"
        Me.a19.Size = New System.Drawing.Size(125, 50)
        Me.a19.TabIndex = 30
        Me.a19.Text = "Win. Vista"
        Me.a19.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Aqua
        Me.Label6.Location = New System.Drawing.Point(210, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(672, 25)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Which one is the first fully supported 64-bit operating system ?"
        '
        'a15
        '
        Me.a15.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a15.Location = New System.Drawing.Point(270, 210)
        Me.a15.Name = "a15"
        Me.a15.Size = New System.Drawing.Size(142, 50)
        Me.a15.TabIndex = 10
        Me.a15.Text = "Report"
        Me.a15.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Aqua
        Me.Label2.Location = New System.Drawing.Point(234, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(626, 25)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "What type of database holds only one type of information?"
        '
        'Ph
        '
        Me.Ph.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Ph.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ph.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ph.Location = New System.Drawing.Point(1024, 10)
        Me.Ph.Name = "Ph"
        Me.Ph.Size = New System.Drawing.Size(101, 42)
        Me.Ph.TabIndex = 50
        Me.Ph.Text = "Ph. a Frnd"
        Me.Ph.UseVisualStyleBackColor = False
        Me.Ph.Visible = False
        '
        'Fifty1
        '
        Me.Fifty1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Fifty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fifty1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Fifty1.Location = New System.Drawing.Point(858, 10)
        Me.Fifty1.Name = "Fifty1"
        Me.Fifty1.Size = New System.Drawing.Size(80, 42)
        Me.Fifty1.TabIndex = 49
        Me.Fifty1.Text = "50-50"
        Me.Fifty1.UseVisualStyleBackColor = False
        Me.Fifty1.Visible = False
        '
        'Fifty
        '
        Me.Fifty.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Fifty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fifty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Fifty.Location = New System.Drawing.Point(590, 10)
        Me.Fifty.Name = "Fifty"
        Me.Fifty.Size = New System.Drawing.Size(80, 42)
        Me.Fifty.TabIndex = 48
        Me.Fifty.Text = "50-50"
        Me.Fifty.UseVisualStyleBackColor = False
        Me.Fifty.Visible = False
        '
        'Vote
        '
        Me.Vote.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Vote.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Vote.Location = New System.Drawing.Point(432, 12)
        Me.Vote.Name = "Vote"
        Me.Vote.Size = New System.Drawing.Size(80, 42)
        Me.Vote.TabIndex = 47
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
        Me.ListBox1.Location = New System.Drawing.Point(-2, -6)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(222, 740)
        Me.ListBox1.TabIndex = 46
        '
        'd15
        '
        Me.d15.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d15.Location = New System.Drawing.Point(690, 370)
        Me.d15.Name = "d15"
        Me.d15.Size = New System.Drawing.Size(125, 50)
        Me.d15.TabIndex = 13
        Me.d15.Text = "File"
        Me.d15.UseVisualStyleBackColor = False
        '
        'Marks
        '
        Me.Marks.AutoSize = True
        Me.Marks.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Marks.Location = New System.Drawing.Point(1314, 20)
        Me.Marks.Name = "Marks"
        Me.Marks.Size = New System.Drawing.Size(0, 24)
        Me.Marks.TabIndex = 51
        '
        'b18
        '
        Me.b18.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b18.Location = New System.Drawing.Point(690, 210)
        Me.b18.Name = "b18"
        Me.b18.Size = New System.Drawing.Size(157, 50)
        Me.b18.TabIndex = 26
        Me.b18.Text = "CAAL"
        Me.b18.UseVisualStyleBackColor = False
        '
        'vot16
        '
        Me.vot16.AutoSize = True
        Me.vot16.BackColor = System.Drawing.Color.Transparent
        Me.vot16.ForeColor = System.Drawing.Color.Transparent
        Me.vot16.Location = New System.Drawing.Point(12, 16)
        Me.vot16.Name = "vot16"
        Me.vot16.Size = New System.Drawing.Size(10, 13)
        Me.vot16.TabIndex = 20
        Me.vot16.Text = "."
        Me.vot16.Visible = False
        '
        'Qes15
        '
        Me.Qes15.BackgroundImage = CType(resources.GetObject("Qes15.BackgroundImage"), System.Drawing.Image)
        Me.Qes15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Qes15.Controls.Add(Me.vot15)
        Me.Qes15.Controls.Add(Me.Qes16)
        Me.Qes15.Controls.Add(Me.d15)
        Me.Qes15.Controls.Add(Me.c15)
        Me.Qes15.Controls.Add(Me.b15)
        Me.Qes15.Controls.Add(Me.a15)
        Me.Qes15.Controls.Add(Me.Label2)
        Me.Qes15.Location = New System.Drawing.Point(217, 59)
        Me.Qes15.Name = "Qes15"
        Me.Qes15.Size = New System.Drawing.Size(1135, 675)
        Me.Qes15.TabIndex = 53
        Me.Qes15.TabStop = False
        Me.Qes15.Text = "Qes15"
        '
        'vot15
        '
        Me.vot15.AutoSize = True
        Me.vot15.BackColor = System.Drawing.Color.Transparent
        Me.vot15.ForeColor = System.Drawing.Color.Transparent
        Me.vot15.Location = New System.Drawing.Point(10, 20)
        Me.vot15.Name = "vot15"
        Me.vot15.Size = New System.Drawing.Size(10, 13)
        Me.vot15.TabIndex = 16
        Me.vot15.Text = "."
        '
        'Qes16
        '
        Me.Qes16.BackColor = System.Drawing.Color.Transparent
        Me.Qes16.Controls.Add(Me.vot16)
        Me.Qes16.Controls.Add(Me.Qes17)
        Me.Qes16.Controls.Add(Me.d16)
        Me.Qes16.Controls.Add(Me.c16)
        Me.Qes16.Controls.Add(Me.b16)
        Me.Qes16.Controls.Add(Me.a16)
        Me.Qes16.Controls.Add(Me.Label3)
        Me.Qes16.Location = New System.Drawing.Point(0, 0)
        Me.Qes16.Name = "Qes16"
        Me.Qes16.Size = New System.Drawing.Size(1135, 675)
        Me.Qes16.TabIndex = 15
        Me.Qes16.TabStop = False
        Me.Qes16.Text = "Qes16"
        Me.Qes16.Visible = False
        '
        'Qes17
        '
        Me.Qes17.Controls.Add(Me.vot17)
        Me.Qes17.Controls.Add(Me.Qes18)
        Me.Qes17.Controls.Add(Me.vot3)
        Me.Qes17.Controls.Add(Me.d17)
        Me.Qes17.Controls.Add(Me.c17)
        Me.Qes17.Controls.Add(Me.b17)
        Me.Qes17.Controls.Add(Me.a17)
        Me.Qes17.Controls.Add(Me.Label4)
        Me.Qes17.Location = New System.Drawing.Point(0, 0)
        Me.Qes17.Name = "Qes17"
        Me.Qes17.Size = New System.Drawing.Size(1135, 675)
        Me.Qes17.TabIndex = 19
        Me.Qes17.TabStop = False
        Me.Qes17.Text = "Qes17"
        Me.Qes17.Visible = False
        '
        'vot17
        '
        Me.vot17.AutoSize = True
        Me.vot17.BackColor = System.Drawing.Color.Transparent
        Me.vot17.ForeColor = System.Drawing.Color.Transparent
        Me.vot17.Location = New System.Drawing.Point(20, 28)
        Me.vot17.Name = "vot17"
        Me.vot17.Size = New System.Drawing.Size(10, 13)
        Me.vot17.TabIndex = 30
        Me.vot17.Text = "."
        Me.vot17.Visible = False
        '
        'Qes18
        '
        Me.Qes18.Controls.Add(Me.Qes19)
        Me.Qes18.Controls.Add(Me.vot18)
        Me.Qes18.Controls.Add(Me.d18)
        Me.Qes18.Controls.Add(Me.c18)
        Me.Qes18.Controls.Add(Me.b18)
        Me.Qes18.Controls.Add(Me.a18)
        Me.Qes18.Controls.Add(Me.Label5)
        Me.Qes18.Location = New System.Drawing.Point(0, 0)
        Me.Qes18.Name = "Qes18"
        Me.Qes18.Size = New System.Drawing.Size(1135, 675)
        Me.Qes18.TabIndex = 25
        Me.Qes18.TabStop = False
        Me.Qes18.Text = "Qes18"
        Me.Qes18.Visible = False
        '
        'a18
        '
        Me.a18.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a18.Location = New System.Drawing.Point(270, 210)
        Me.a18.Name = "a18"
        Me.a18.Size = New System.Drawing.Size(157, 50)
        Me.a18.TabIndex = 25
        Me.a18.Text = "C"
        Me.a18.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Aqua
        Me.Label5.Location = New System.Drawing.Point(148, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(851, 25)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Which one programming language is exclusively used for artificial intelligence ?"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Red
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1197, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 25)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Score :"
        '
        'Ll3
        '
        Me.Ll3.AutoSize = True
        Me.Ll3.BackColor = System.Drawing.Color.Black
        Me.Ll3.Font = New System.Drawing.Font("Showcard Gothic", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ll3.ForeColor = System.Drawing.Color.Aqua
        Me.Ll3.Location = New System.Drawing.Point(167, 320)
        Me.Ll3.Name = "Ll3"
        Me.Ll3.Size = New System.Drawing.Size(44, 46)
        Me.Ll3.TabIndex = 36
        Me.Ll3.Text = "√"
        Me.Ll3.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Font = New System.Drawing.Font("Showcard Gothic", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(167, 462)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 46)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "√"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Black
        Me.Label10.Font = New System.Drawing.Font("Showcard Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Magenta
        Me.Label10.Location = New System.Drawing.Point(70, 675)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 33)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "[[«"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Black
        Me.Label11.Font = New System.Drawing.Font("Showcard Gothic", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Yellow
        Me.Label11.Location = New System.Drawing.Point(167, 566)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 46)
        Me.Label11.TabIndex = 55
        Me.Label11.Text = "√"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'lt1
        '
        Me.lt1.AutoSize = True
        Me.lt1.Font = New System.Drawing.Font("Showcard Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lt1.Location = New System.Drawing.Point(765, 25)
        Me.lt1.Name = "lt1"
        Me.lt1.Size = New System.Drawing.Size(0, 27)
        Me.lt1.TabIndex = 56
        '
        'Level4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.lt1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Ll3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Ph)
        Me.Controls.Add(Me.Fifty1)
        Me.Controls.Add(Me.Fifty)
        Me.Controls.Add(Me.Vote)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Marks)
        Me.Controls.Add(Me.Qes15)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Level4"
        Me.Text = "Level4"
        Me.Qes19.ResumeLayout(False)
        Me.Qes19.PerformLayout()
        Me.Qes20.ResumeLayout(False)
        Me.Qes20.PerformLayout()
        Me.Qes15.ResumeLayout(False)
        Me.Qes15.PerformLayout()
        Me.Qes16.ResumeLayout(False)
        Me.Qes16.PerformLayout()
        Me.Qes17.ResumeLayout(False)
        Me.Qes17.PerformLayout()
        Me.Qes18.ResumeLayout(False)
        Me.Qes18.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents vot3 As Label
    Friend WithEvents vot18 As Label
    Friend WithEvents d18 As Button
    Friend WithEvents c18 As Button
    Friend WithEvents c17 As Button
    Friend WithEvents b17 As Button
    Friend WithEvents a17 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents d16 As Button
    Friend WithEvents c16 As Button
    Friend WithEvents b16 As Button
    Friend WithEvents a16 As Button
    Friend WithEvents d17 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents c15 As Button
    Friend WithEvents b15 As Button
    Friend WithEvents Qes19 As GroupBox
    Friend WithEvents Qes20 As GroupBox
    Friend WithEvents vot20 As Label
    Friend WithEvents d20 As Button
    Friend WithEvents c20 As Button
    Friend WithEvents b20 As Button
    Friend WithEvents a20 As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents vot19 As Label
    Friend WithEvents d19 As Button
    Friend WithEvents c19 As Button
    Friend WithEvents b19 As Button
    Friend WithEvents a19 As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents a15 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Ph As Button
    Friend WithEvents Fifty1 As Button
    Friend WithEvents Fifty As Button
    Friend WithEvents Vote As Button
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents d15 As Button
    Friend WithEvents Marks As Label
    Friend WithEvents b18 As Button
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents vot16 As Label
    Friend WithEvents Qes15 As GroupBox
    Friend WithEvents vot15 As Label
    Friend WithEvents Qes16 As GroupBox
    Friend WithEvents Qes17 As GroupBox
    Friend WithEvents vot17 As Label
    Friend WithEvents Qes18 As GroupBox
    Friend WithEvents a18 As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Ll3 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents lt1 As Label
End Class
