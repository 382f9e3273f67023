<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Level5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Level5))
        Me.a21 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Ph = New System.Windows.Forms.Button()
        Me.Fifty1 = New System.Windows.Forms.Button()
        Me.Fifty = New System.Windows.Forms.Button()
        Me.Vote = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.d21 = New System.Windows.Forms.Button()
        Me.Marks = New System.Windows.Forms.Label()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.vot22 = New System.Windows.Forms.Label()
        Me.Qes21 = New System.Windows.Forms.GroupBox()
        Me.vot21 = New System.Windows.Forms.Label()
        Me.Qes22 = New System.Windows.Forms.GroupBox()
        Me.Qes23 = New System.Windows.Forms.GroupBox()
        Me.vot23 = New System.Windows.Forms.Label()
        Me.Qes24 = New System.Windows.Forms.GroupBox()
        Me.Qes25 = New System.Windows.Forms.GroupBox()
        Me.vot25 = New System.Windows.Forms.Label()
        Me.d25 = New System.Windows.Forms.Button()
        Me.c25 = New System.Windows.Forms.Button()
        Me.b25 = New System.Windows.Forms.Button()
        Me.a25 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.vot24 = New System.Windows.Forms.Label()
        Me.d24 = New System.Windows.Forms.Button()
        Me.c24 = New System.Windows.Forms.Button()
        Me.b24 = New System.Windows.Forms.Button()
        Me.a24 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.d23 = New System.Windows.Forms.Button()
        Me.c23 = New System.Windows.Forms.Button()
        Me.b23 = New System.Windows.Forms.Button()
        Me.a23 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.d22 = New System.Windows.Forms.Button()
        Me.c22 = New System.Windows.Forms.Button()
        Me.b22 = New System.Windows.Forms.Button()
        Me.a22 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.c21 = New System.Windows.Forms.Button()
        Me.b21 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Ll4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lt1 = New System.Windows.Forms.Label()
        Me.youwin = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Qes21.SuspendLayout()
        Me.Qes22.SuspendLayout()
        Me.Qes23.SuspendLayout()
        Me.Qes24.SuspendLayout()
        Me.Qes25.SuspendLayout()
        Me.youwin.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'a21
        '
        Me.a21.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a21.Location = New System.Drawing.Point(270, 210)
        Me.a21.Name = "a21"
        Me.a21.Size = New System.Drawing.Size(142, 50)
        Me.a21.TabIndex = 10
        Me.a21.Text = "Alaska"
        Me.a21.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Aqua
        Me.Label2.Location = New System.Drawing.Point(234, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(623, 25)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Tomorrowland Winter Festival was held in which country ?"
        '
        'Ph
        '
        Me.Ph.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Ph.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ph.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ph.Location = New System.Drawing.Point(1024, 10)
        Me.Ph.Name = "Ph"
        Me.Ph.Size = New System.Drawing.Size(101, 42)
        Me.Ph.TabIndex = 58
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
        Me.Fifty1.TabIndex = 57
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
        Me.Fifty.TabIndex = 56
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
        Me.Vote.TabIndex = 55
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
        Me.ListBox1.TabIndex = 54
        '
        'd21
        '
        Me.d21.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d21.Location = New System.Drawing.Point(690, 370)
        Me.d21.Name = "d21"
        Me.d21.Size = New System.Drawing.Size(125, 50)
        Me.d21.TabIndex = 13
        Me.d21.Text = "Mexico"
        Me.d21.UseVisualStyleBackColor = False
        '
        'Marks
        '
        Me.Marks.AutoSize = True
        Me.Marks.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Marks.Location = New System.Drawing.Point(1314, 20)
        Me.Marks.Name = "Marks"
        Me.Marks.Size = New System.Drawing.Size(0, 24)
        Me.Marks.TabIndex = 59
        '
        'vot22
        '
        Me.vot22.AutoSize = True
        Me.vot22.BackColor = System.Drawing.Color.Transparent
        Me.vot22.ForeColor = System.Drawing.Color.Transparent
        Me.vot22.Location = New System.Drawing.Point(12, 16)
        Me.vot22.Name = "vot22"
        Me.vot22.Size = New System.Drawing.Size(10, 13)
        Me.vot22.TabIndex = 20
        Me.vot22.Text = "."
        Me.vot22.Visible = False
        '
        'Qes21
        '
        Me.Qes21.BackgroundImage = CType(resources.GetObject("Qes21.BackgroundImage"), System.Drawing.Image)
        Me.Qes21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Qes21.Controls.Add(Me.vot21)
        Me.Qes21.Controls.Add(Me.Qes22)
        Me.Qes21.Controls.Add(Me.d21)
        Me.Qes21.Controls.Add(Me.c21)
        Me.Qes21.Controls.Add(Me.b21)
        Me.Qes21.Controls.Add(Me.a21)
        Me.Qes21.Controls.Add(Me.Label2)
        Me.Qes21.Location = New System.Drawing.Point(217, 59)
        Me.Qes21.Name = "Qes21"
        Me.Qes21.Size = New System.Drawing.Size(1135, 675)
        Me.Qes21.TabIndex = 61
        Me.Qes21.TabStop = False
        Me.Qes21.Text = "Qes21"
        '
        'vot21
        '
        Me.vot21.AutoSize = True
        Me.vot21.BackColor = System.Drawing.Color.Transparent
        Me.vot21.ForeColor = System.Drawing.Color.Transparent
        Me.vot21.Location = New System.Drawing.Point(10, 20)
        Me.vot21.Name = "vot21"
        Me.vot21.Size = New System.Drawing.Size(10, 13)
        Me.vot21.TabIndex = 16
        Me.vot21.Text = "."
        '
        'Qes22
        '
        Me.Qes22.BackColor = System.Drawing.Color.Transparent
        Me.Qes22.Controls.Add(Me.vot22)
        Me.Qes22.Controls.Add(Me.Qes23)
        Me.Qes22.Controls.Add(Me.d22)
        Me.Qes22.Controls.Add(Me.c22)
        Me.Qes22.Controls.Add(Me.b22)
        Me.Qes22.Controls.Add(Me.a22)
        Me.Qes22.Controls.Add(Me.Label3)
        Me.Qes22.Location = New System.Drawing.Point(0, 0)
        Me.Qes22.Name = "Qes22"
        Me.Qes22.Size = New System.Drawing.Size(1135, 675)
        Me.Qes22.TabIndex = 15
        Me.Qes22.TabStop = False
        Me.Qes22.Text = "Qes22"
        Me.Qes22.Visible = False
        '
        'Qes23
        '
        Me.Qes23.Controls.Add(Me.vot23)
        Me.Qes23.Controls.Add(Me.Qes24)
        Me.Qes23.Controls.Add(Me.d23)
        Me.Qes23.Controls.Add(Me.c23)
        Me.Qes23.Controls.Add(Me.b23)
        Me.Qes23.Controls.Add(Me.a23)
        Me.Qes23.Controls.Add(Me.Label4)
        Me.Qes23.Location = New System.Drawing.Point(0, 0)
        Me.Qes23.Name = "Qes23"
        Me.Qes23.Size = New System.Drawing.Size(1135, 675)
        Me.Qes23.TabIndex = 19
        Me.Qes23.TabStop = False
        Me.Qes23.Text = "Qes23"
        Me.Qes23.Visible = False
        '
        'vot23
        '
        Me.vot23.AutoSize = True
        Me.vot23.BackColor = System.Drawing.Color.Transparent
        Me.vot23.ForeColor = System.Drawing.Color.Transparent
        Me.vot23.Location = New System.Drawing.Point(12, 19)
        Me.vot23.Name = "vot23"
        Me.vot23.Size = New System.Drawing.Size(10, 13)
        Me.vot23.TabIndex = 30
        Me.vot23.Text = "."
        Me.vot23.Visible = False
        '
        'Qes24
        '
        Me.Qes24.Controls.Add(Me.Qes25)
        Me.Qes24.Controls.Add(Me.vot24)
        Me.Qes24.Controls.Add(Me.d24)
        Me.Qes24.Controls.Add(Me.c24)
        Me.Qes24.Controls.Add(Me.b24)
        Me.Qes24.Controls.Add(Me.a24)
        Me.Qes24.Controls.Add(Me.Label5)
        Me.Qes24.Location = New System.Drawing.Point(0, 0)
        Me.Qes24.Name = "Qes24"
        Me.Qes24.Size = New System.Drawing.Size(1135, 675)
        Me.Qes24.TabIndex = 25
        Me.Qes24.TabStop = False
        Me.Qes24.Text = "Qes24"
        Me.Qes24.Visible = False
        '
        'Qes25
        '
        Me.Qes25.Controls.Add(Me.vot25)
        Me.Qes25.Controls.Add(Me.d25)
        Me.Qes25.Controls.Add(Me.c25)
        Me.Qes25.Controls.Add(Me.b25)
        Me.Qes25.Controls.Add(Me.a25)
        Me.Qes25.Controls.Add(Me.Label6)
        Me.Qes25.Location = New System.Drawing.Point(0, 0)
        Me.Qes25.Name = "Qes25"
        Me.Qes25.Size = New System.Drawing.Size(1135, 675)
        Me.Qes25.TabIndex = 30
        Me.Qes25.TabStop = False
        Me.Qes25.Text = "Qes25"
        Me.Qes25.Visible = False
        '
        'vot25
        '
        Me.vot25.AutoSize = True
        Me.vot25.BackColor = System.Drawing.Color.Transparent
        Me.vot25.ForeColor = System.Drawing.Color.Transparent
        Me.vot25.Location = New System.Drawing.Point(9, 20)
        Me.vot25.Name = "vot25"
        Me.vot25.Size = New System.Drawing.Size(10, 13)
        Me.vot25.TabIndex = 34
        Me.vot25.Text = "."
        Me.vot25.Visible = False
        '
        'd25
        '
        Me.d25.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d25.Location = New System.Drawing.Point(690, 370)
        Me.d25.Name = "d25"
        Me.d25.Size = New System.Drawing.Size(218, 50)
        Me.d25.TabIndex = 33
        Me.d25.Text = "Mysteryland Festival"
        Me.d25.UseVisualStyleBackColor = False
        '
        'c25
        '
        Me.c25.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c25.Location = New System.Drawing.Point(270, 370)
        Me.c25.Name = "c25"
        Me.c25.Size = New System.Drawing.Size(268, 50)
        Me.c25.TabIndex = 32
        Me.c25.Text = "Tommarowland Winter Festival"
        Me.c25.UseVisualStyleBackColor = False
        '
        'b25
        '
        Me.b25.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b25.Location = New System.Drawing.Point(690, 210)
        Me.b25.Name = "b25"
        Me.b25.Size = New System.Drawing.Size(218, 50)
        Me.b25.TabIndex = 31
        Me.b25.Text = "Ultra Music Festival"
        Me.b25.UseVisualStyleBackColor = False
        '
        'a25
        '
        Me.a25.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a25.Location = New System.Drawing.Point(270, 210)
        Me.a25.Name = "a25"
        Me.a25.Size = New System.Drawing.Size(268, 50)
        Me.a25.TabIndex = 30
        Me.a25.Text = "Amsterdam Music Festival"
        Me.a25.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Aqua
        Me.Label6.Location = New System.Drawing.Point(287, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(605, 25)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "In which festival DJMAG announced the result of Artist ?"
        '
        'vot24
        '
        Me.vot24.AutoSize = True
        Me.vot24.BackColor = System.Drawing.Color.Transparent
        Me.vot24.ForeColor = System.Drawing.Color.Transparent
        Me.vot24.Location = New System.Drawing.Point(18, 21)
        Me.vot24.Name = "vot24"
        Me.vot24.Size = New System.Drawing.Size(10, 13)
        Me.vot24.TabIndex = 29
        Me.vot24.Text = "."
        Me.vot24.Visible = False
        '
        'd24
        '
        Me.d24.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d24.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d24.Location = New System.Drawing.Point(690, 370)
        Me.d24.Name = "d24"
        Me.d24.Size = New System.Drawing.Size(157, 50)
        Me.d24.TabIndex = 28
        Me.d24.Text = "Martin Garrix"
        Me.d24.UseVisualStyleBackColor = False
        '
        'c24
        '
        Me.c24.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c24.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c24.Location = New System.Drawing.Point(270, 370)
        Me.c24.Name = "c24"
        Me.c24.Size = New System.Drawing.Size(157, 50)
        Me.c24.TabIndex = 27
        Me.c24.Text = "DJ Snake"
        Me.c24.UseVisualStyleBackColor = False
        '
        'b24
        '
        Me.b24.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b24.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b24.Location = New System.Drawing.Point(690, 210)
        Me.b24.Name = "b24"
        Me.b24.Size = New System.Drawing.Size(157, 50)
        Me.b24.TabIndex = 26
        Me.b24.Text = "Marshmallow"
        Me.b24.UseVisualStyleBackColor = False
        '
        'a24
        '
        Me.a24.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a24.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a24.Location = New System.Drawing.Point(270, 210)
        Me.a24.Name = "a24"
        Me.a24.Size = New System.Drawing.Size(157, 50)
        Me.a24.TabIndex = 25
        Me.a24.Text = "Hardwell"
        Me.a24.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Aqua
        Me.Label5.Location = New System.Drawing.Point(319, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(458, 25)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Who got hat trick for his #1 Dj in DJMAG ?"
        '
        'd23
        '
        Me.d23.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d23.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d23.Location = New System.Drawing.Point(690, 370)
        Me.d23.Name = "d23"
        Me.d23.Size = New System.Drawing.Size(237, 50)
        Me.d23.TabIndex = 23
        Me.d23.Text = "Armin Van Buuren"
        Me.d23.UseVisualStyleBackColor = False
        '
        'c23
        '
        Me.c23.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c23.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c23.Location = New System.Drawing.Point(270, 370)
        Me.c23.Name = "c23"
        Me.c23.Size = New System.Drawing.Size(237, 50)
        Me.c23.TabIndex = 22
        Me.c23.Text = "Dmitri Vegas & Like Mike"
        Me.c23.UseVisualStyleBackColor = False
        '
        'b23
        '
        Me.b23.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b23.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b23.Location = New System.Drawing.Point(690, 210)
        Me.b23.Name = "b23"
        Me.b23.Size = New System.Drawing.Size(237, 50)
        Me.b23.TabIndex = 21
        Me.b23.Text = "Martin Garrix"
        Me.b23.UseVisualStyleBackColor = False
        '
        'a23
        '
        Me.a23.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a23.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a23.Location = New System.Drawing.Point(270, 210)
        Me.a23.Name = "a23"
        Me.a23.Size = New System.Drawing.Size(237, 50)
        Me.a23.TabIndex = 20
        Me.a23.Text = "Hardwell"
        Me.a23.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Aqua
        Me.Label4.Location = New System.Drawing.Point(332, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(424, 25)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Who was the #1 dj of 2015 in DJMGA ?"
        '
        'd22
        '
        Me.d22.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d22.Location = New System.Drawing.Point(690, 370)
        Me.d22.Name = "d22"
        Me.d22.Size = New System.Drawing.Size(143, 50)
        Me.d22.TabIndex = 18
        Me.d22.Text = "2000"
        Me.d22.UseVisualStyleBackColor = False
        '
        'c22
        '
        Me.c22.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c22.Location = New System.Drawing.Point(270, 370)
        Me.c22.Name = "c22"
        Me.c22.Size = New System.Drawing.Size(143, 50)
        Me.c22.TabIndex = 17
        Me.c22.Text = "1999"
        Me.c22.UseVisualStyleBackColor = False
        '
        'b22
        '
        Me.b22.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b22.Location = New System.Drawing.Point(690, 210)
        Me.b22.Name = "b22"
        Me.b22.Size = New System.Drawing.Size(143, 50)
        Me.b22.TabIndex = 16
        Me.b22.Text = "1998"
        Me.b22.UseVisualStyleBackColor = False
        '
        'a22
        '
        Me.a22.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a22.Location = New System.Drawing.Point(270, 210)
        Me.a22.Name = "a22"
        Me.a22.Size = New System.Drawing.Size(143, 50)
        Me.a22.TabIndex = 15
        Me.a22.Text = "1997"
        Me.a22.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Aqua
        Me.Label3.Location = New System.Drawing.Point(296, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(518, 25)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "IN which year Ultra Music Festival was started ?"
        '
        'c21
        '
        Me.c21.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c21.Location = New System.Drawing.Point(270, 370)
        Me.c21.Name = "c21"
        Me.c21.Size = New System.Drawing.Size(142, 50)
        Me.c21.TabIndex = 12
        Me.c21.Text = "France"
        Me.c21.UseVisualStyleBackColor = False
        '
        'b21
        '
        Me.b21.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b21.Location = New System.Drawing.Point(690, 210)
        Me.b21.Name = "b21"
        Me.b21.Size = New System.Drawing.Size(125, 50)
        Me.b21.TabIndex = 11
        Me.b21.Text = "Melbourne"
        Me.b21.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Red
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1197, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 25)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "Score :"
        '
        'Ll4
        '
        Me.Ll4.AutoSize = True
        Me.Ll4.BackColor = System.Drawing.Color.Black
        Me.Ll4.Font = New System.Drawing.Font("Showcard Gothic", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ll4.ForeColor = System.Drawing.Color.Blue
        Me.Ll4.Location = New System.Drawing.Point(167, 178)
        Me.Ll4.Name = "Ll4"
        Me.Ll4.Size = New System.Drawing.Size(44, 46)
        Me.Ll4.TabIndex = 35
        Me.Ll4.Text = "√"
        Me.Ll4.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.Font = New System.Drawing.Font("Showcard Gothic", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Aqua
        Me.Label7.Location = New System.Drawing.Point(167, 319)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 46)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "√"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.Font = New System.Drawing.Font("Showcard Gothic", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(167, 457)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 46)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "√"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Font = New System.Drawing.Font("Showcard Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Magenta
        Me.Label9.Location = New System.Drawing.Point(68, 671)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 33)
        Me.Label9.TabIndex = 38
        Me.Label9.Text = "[[«"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Black
        Me.Label10.Font = New System.Drawing.Font("Showcard Gothic", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Yellow
        Me.Label10.Location = New System.Drawing.Point(167, 566)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 46)
        Me.Label10.TabIndex = 63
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
        Me.lt1.Location = New System.Drawing.Point(765, 27)
        Me.lt1.Name = "lt1"
        Me.lt1.Size = New System.Drawing.Size(0, 27)
        Me.lt1.TabIndex = 64
        '
        'youwin
        '
        Me.youwin.BackColor = System.Drawing.Color.White
        Me.youwin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.youwin.Controls.Add(Me.PictureBox2)
        Me.youwin.Controls.Add(Me.Label11)
        Me.youwin.Controls.Add(Me.PictureBox1)
        Me.youwin.Location = New System.Drawing.Point(1, 0)
        Me.youwin.Name = "youwin"
        Me.youwin.Size = New System.Drawing.Size(1866, 768)
        Me.youwin.TabIndex = 35
        Me.youwin.TabStop = False
        Me.youwin.Text = "GroupBox1"
        Me.youwin.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(319, 224)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(653, 341)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label11.Font = New System.Drawing.Font("Wide Latin", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(396, 629)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(509, 46)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Congratulation"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(439, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(421, 247)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Level5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Red
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.youwin)
        Me.Controls.Add(Me.lt1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Ll4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Ph)
        Me.Controls.Add(Me.Fifty1)
        Me.Controls.Add(Me.Fifty)
        Me.Controls.Add(Me.Vote)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Marks)
        Me.Controls.Add(Me.Qes21)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Level5"
        Me.Text = "Level5"
        Me.Qes21.ResumeLayout(False)
        Me.Qes21.PerformLayout()
        Me.Qes22.ResumeLayout(False)
        Me.Qes22.PerformLayout()
        Me.Qes23.ResumeLayout(False)
        Me.Qes23.PerformLayout()
        Me.Qes24.ResumeLayout(False)
        Me.Qes24.PerformLayout()
        Me.Qes25.ResumeLayout(False)
        Me.Qes25.PerformLayout()
        Me.youwin.ResumeLayout(False)
        Me.youwin.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents a21 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Ph As Button
    Friend WithEvents Fifty1 As Button
    Friend WithEvents Fifty As Button
    Friend WithEvents Vote As Button
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents d21 As Button
    Friend WithEvents Marks As Label
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents vot22 As Label
    Friend WithEvents Qes21 As GroupBox
    Friend WithEvents vot21 As Label
    Friend WithEvents Qes22 As GroupBox
    Friend WithEvents d22 As Button
    Friend WithEvents c22 As Button
    Friend WithEvents b22 As Button
    Friend WithEvents a22 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents c21 As Button
    Friend WithEvents b21 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Qes23 As GroupBox
    Friend WithEvents vot23 As Label
    Friend WithEvents Qes24 As GroupBox
    Friend WithEvents Qes25 As GroupBox
    Friend WithEvents vot25 As Label
    Friend WithEvents d25 As Button
    Friend WithEvents c25 As Button
    Friend WithEvents b25 As Button
    Friend WithEvents a25 As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents vot24 As Label
    Friend WithEvents d24 As Button
    Friend WithEvents c24 As Button
    Friend WithEvents b24 As Button
    Friend WithEvents a24 As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents d23 As Button
    Friend WithEvents c23 As Button
    Friend WithEvents b23 As Button
    Friend WithEvents a23 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents Ll4 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents lt1 As Label
    Friend WithEvents youwin As GroupBox
    Friend WithEvents Label11 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
End Class
