<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Level1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Level1))
        Me.Qes1 = New System.Windows.Forms.GroupBox()
        Me.vot1 = New System.Windows.Forms.Label()
        Me.Qes2 = New System.Windows.Forms.GroupBox()
        Me.vot2 = New System.Windows.Forms.Label()
        Me.Qes3 = New System.Windows.Forms.GroupBox()
        Me.vot3 = New System.Windows.Forms.Label()
        Me.d3 = New System.Windows.Forms.Button()
        Me.c3 = New System.Windows.Forms.Button()
        Me.b3 = New System.Windows.Forms.Button()
        Me.a3 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.d2 = New System.Windows.Forms.Button()
        Me.c2 = New System.Windows.Forms.Button()
        Me.b2 = New System.Windows.Forms.Button()
        Me.a2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.d1 = New System.Windows.Forms.Button()
        Me.c1 = New System.Windows.Forms.Button()
        Me.b1 = New System.Windows.Forms.Button()
        Me.a1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Marks = New System.Windows.Forms.Label()
        Me.Ph = New System.Windows.Forms.Button()
        Me.Fifty1 = New System.Windows.Forms.Button()
        Me.Fifty = New System.Windows.Forms.Button()
        Me.Vote = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lt1 = New System.Windows.Forms.Label()
        Me.Qes1.SuspendLayout()
        Me.Qes2.SuspendLayout()
        Me.Qes3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Qes1
        '
        Me.Qes1.BackgroundImage = CType(resources.GetObject("Qes1.BackgroundImage"), System.Drawing.Image)
        Me.Qes1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Qes1.Controls.Add(Me.vot1)
        Me.Qes1.Controls.Add(Me.Qes2)
        Me.Qes1.Controls.Add(Me.d1)
        Me.Qes1.Controls.Add(Me.c1)
        Me.Qes1.Controls.Add(Me.b1)
        Me.Qes1.Controls.Add(Me.a1)
        Me.Qes1.Controls.Add(Me.Label2)
        Me.Qes1.Location = New System.Drawing.Point(213, 67)
        Me.Qes1.Name = "Qes1"
        Me.Qes1.Size = New System.Drawing.Size(1137, 671)
        Me.Qes1.TabIndex = 27
        Me.Qes1.TabStop = False
        Me.Qes1.Text = "Qes1"
        '
        'vot1
        '
        Me.vot1.AutoSize = True
        Me.vot1.BackColor = System.Drawing.Color.Transparent
        Me.vot1.ForeColor = System.Drawing.Color.Transparent
        Me.vot1.Location = New System.Drawing.Point(10, 20)
        Me.vot1.Name = "vot1"
        Me.vot1.Size = New System.Drawing.Size(10, 13)
        Me.vot1.TabIndex = 16
        Me.vot1.Text = "."
        '
        'Qes2
        '
        Me.Qes2.BackColor = System.Drawing.Color.Transparent
        Me.Qes2.Controls.Add(Me.vot2)
        Me.Qes2.Controls.Add(Me.Qes3)
        Me.Qes2.Controls.Add(Me.d2)
        Me.Qes2.Controls.Add(Me.c2)
        Me.Qes2.Controls.Add(Me.b2)
        Me.Qes2.Controls.Add(Me.a2)
        Me.Qes2.Controls.Add(Me.Label3)
        Me.Qes2.Location = New System.Drawing.Point(0, 0)
        Me.Qes2.Name = "Qes2"
        Me.Qes2.Size = New System.Drawing.Size(1137, 665)
        Me.Qes2.TabIndex = 15
        Me.Qes2.TabStop = False
        Me.Qes2.Text = "GroupBox1"
        Me.Qes2.Visible = False
        '
        'vot2
        '
        Me.vot2.AutoSize = True
        Me.vot2.BackColor = System.Drawing.Color.Transparent
        Me.vot2.ForeColor = System.Drawing.Color.Transparent
        Me.vot2.Location = New System.Drawing.Point(12, 16)
        Me.vot2.Name = "vot2"
        Me.vot2.Size = New System.Drawing.Size(10, 13)
        Me.vot2.TabIndex = 20
        Me.vot2.Text = "."
        Me.vot2.Visible = False
        '
        'Qes3
        '
        Me.Qes3.Controls.Add(Me.vot3)
        Me.Qes3.Controls.Add(Me.d3)
        Me.Qes3.Controls.Add(Me.c3)
        Me.Qes3.Controls.Add(Me.b3)
        Me.Qes3.Controls.Add(Me.a3)
        Me.Qes3.Controls.Add(Me.Label4)
        Me.Qes3.Location = New System.Drawing.Point(0, 0)
        Me.Qes3.Name = "Qes3"
        Me.Qes3.Size = New System.Drawing.Size(1137, 665)
        Me.Qes3.TabIndex = 19
        Me.Qes3.TabStop = False
        Me.Qes3.Text = "GroupBox1"
        Me.Qes3.Visible = False
        '
        'vot3
        '
        Me.vot3.AutoSize = True
        Me.vot3.BackColor = System.Drawing.Color.Transparent
        Me.vot3.ForeColor = System.Drawing.Color.Transparent
        Me.vot3.Location = New System.Drawing.Point(14, 28)
        Me.vot3.Name = "vot3"
        Me.vot3.Size = New System.Drawing.Size(10, 13)
        Me.vot3.TabIndex = 24
        Me.vot3.Text = "."
        Me.vot3.Visible = False
        '
        'd3
        '
        Me.d3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d3.Location = New System.Drawing.Point(690, 370)
        Me.d3.Name = "d3"
        Me.d3.Size = New System.Drawing.Size(125, 50)
        Me.d3.TabIndex = 23
        Me.d3.Text = "Mumbai"
        Me.d3.UseVisualStyleBackColor = False
        '
        'c3
        '
        Me.c3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c3.Location = New System.Drawing.Point(270, 370)
        Me.c3.Name = "c3"
        Me.c3.Size = New System.Drawing.Size(125, 50)
        Me.c3.TabIndex = 22
        Me.c3.Text = "Chennai"
        Me.c3.UseVisualStyleBackColor = False
        '
        'b3
        '
        Me.b3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b3.Location = New System.Drawing.Point(690, 210)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(125, 50)
        Me.b3.TabIndex = 21
        Me.b3.Text = "Cochin"
        Me.b3.UseVisualStyleBackColor = False
        '
        'a3
        '
        Me.a3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a3.Location = New System.Drawing.Point(270, 210)
        Me.a3.Name = "a3"
        Me.a3.Size = New System.Drawing.Size(125, 50)
        Me.a3.TabIndex = 20
        Me.a3.Text = "Kolkata"
        Me.a3.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Aqua
        Me.Label4.Location = New System.Drawing.Point(289, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(526, 25)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Which is consideres as the biggest port of India?"
        '
        'd2
        '
        Me.d2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d2.Location = New System.Drawing.Point(690, 370)
        Me.d2.Name = "d2"
        Me.d2.Size = New System.Drawing.Size(125, 50)
        Me.d2.TabIndex = 18
        Me.d2.Text = "China"
        Me.d2.UseVisualStyleBackColor = False
        '
        'c2
        '
        Me.c2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c2.Location = New System.Drawing.Point(270, 370)
        Me.c2.Name = "c2"
        Me.c2.Size = New System.Drawing.Size(125, 50)
        Me.c2.TabIndex = 17
        Me.c2.Text = "Tibet"
        Me.c2.UseVisualStyleBackColor = False
        '
        'b2
        '
        Me.b2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b2.Location = New System.Drawing.Point(690, 210)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(125, 50)
        Me.b2.TabIndex = 16
        Me.b2.Text = "Nepal"
        Me.b2.UseVisualStyleBackColor = False
        '
        'a2
        '
        Me.a2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a2.Location = New System.Drawing.Point(270, 210)
        Me.a2.Name = "a2"
        Me.a2.Size = New System.Drawing.Size(125, 50)
        Me.a2.TabIndex = 15
        Me.a2.Text = "India"
        Me.a2.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Aqua
        Me.Label3.Location = New System.Drawing.Point(383, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(312, 25)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Mount Everest is located in?"
        '
        'd1
        '
        Me.d1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.d1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d1.Location = New System.Drawing.Point(690, 370)
        Me.d1.Name = "d1"
        Me.d1.Size = New System.Drawing.Size(125, 50)
        Me.d1.TabIndex = 13
        Me.d1.Text = "Sonoran"
        Me.d1.UseVisualStyleBackColor = False
        '
        'c1
        '
        Me.c1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.c1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c1.Location = New System.Drawing.Point(270, 370)
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(125, 50)
        Me.c1.TabIndex = 12
        Me.c1.Text = "Sahara"
        Me.c1.UseVisualStyleBackColor = False
        '
        'b1
        '
        Me.b1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.b1.Location = New System.Drawing.Point(690, 210)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(125, 50)
        Me.b1.TabIndex = 11
        Me.b1.Text = "Kalahari"
        Me.b1.UseVisualStyleBackColor = False
        '
        'a1
        '
        Me.a1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.a1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a1.Location = New System.Drawing.Point(270, 210)
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(125, 50)
        Me.a1.TabIndex = 10
        Me.a1.Text = "Thar"
        Me.a1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Aqua
        Me.Label2.Location = New System.Drawing.Point(378, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(317, 25)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "The World Largest desert is?"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Red
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1177, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 25)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Score :"
        '
        'Marks
        '
        Me.Marks.AutoSize = True
        Me.Marks.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Marks.Location = New System.Drawing.Point(1325, 30)
        Me.Marks.Name = "Marks"
        Me.Marks.Size = New System.Drawing.Size(0, 24)
        Me.Marks.TabIndex = 25
        '
        'Ph
        '
        Me.Ph.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Ph.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ph.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ph.Location = New System.Drawing.Point(1022, 13)
        Me.Ph.Name = "Ph"
        Me.Ph.Size = New System.Drawing.Size(101, 42)
        Me.Ph.TabIndex = 24
        Me.Ph.Text = "Ph. a Frnd"
        Me.Ph.UseVisualStyleBackColor = False
        '
        'Fifty1
        '
        Me.Fifty1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Fifty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fifty1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Fifty1.Location = New System.Drawing.Point(851, 13)
        Me.Fifty1.Name = "Fifty1"
        Me.Fifty1.Size = New System.Drawing.Size(80, 42)
        Me.Fifty1.TabIndex = 23
        Me.Fifty1.Text = "50-50"
        Me.Fifty1.UseVisualStyleBackColor = False
        '
        'Fifty
        '
        Me.Fifty.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Fifty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fifty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Fifty.Location = New System.Drawing.Point(596, 13)
        Me.Fifty.Name = "Fifty"
        Me.Fifty.Size = New System.Drawing.Size(80, 42)
        Me.Fifty.TabIndex = 22
        Me.Fifty.Text = "50-50"
        Me.Fifty.UseVisualStyleBackColor = False
        '
        'Vote
        '
        Me.Vote.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Vote.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Vote.Location = New System.Drawing.Point(411, 13)
        Me.Vote.Name = "Vote"
        Me.Vote.Size = New System.Drawing.Size(80, 42)
        Me.Vote.TabIndex = 21
        Me.Vote.Text = "Vote"
        Me.Vote.UseVisualStyleBackColor = False
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.MenuText
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Items.AddRange(New Object() {vbTab, "", vbTab & "Q 25", vbTab & "Q 24", vbTab & "Q 23", vbTab & "Q 22", vbTab & "Q 21", "", "             * LEVEL 05 *", "", vbTab & "Q 20", vbTab & "Q 19", vbTab & "Q 18", vbTab & "Q 17", vbTab & "Q 16", vbTab & "Q 15", "", "             * LEVEL 04 *", "", vbTab & "Q 14", vbTab & "Q 13", vbTab & "Q 12", vbTab & "Q 11", vbTab & "Q 10", vbTab & "Q 09", "", "             * LEVEL 03 *", "", vbTab & "Q 08", vbTab & "Q 07", vbTab & "Q 06", vbTab & "Q 05", vbTab & "Q 04", "", "             * LEVEL 02 *", "", vbTab & "Q 03", vbTab & "Q 02", vbTab & "Q 01", "", "             * LEVEL 01 *", vbTab, vbTab, vbTab})
        Me.ListBox1.Location = New System.Drawing.Point(-1, -2)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(214, 740)
        Me.ListBox1.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Font = New System.Drawing.Font("Showcard Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Magenta
        Me.Label9.Location = New System.Drawing.Point(70, 663)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 33)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "[[«"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.Font = New System.Drawing.Font("Showcard Gothic", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Yellow
        Me.Label8.Location = New System.Drawing.Point(163, 561)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 46)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "√"
        Me.Label8.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'lt1
        '
        Me.lt1.AutoSize = True
        Me.lt1.Font = New System.Drawing.Font("Showcard Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lt1.Location = New System.Drawing.Point(765, 26)
        Me.lt1.Name = "lt1"
        Me.lt1.Size = New System.Drawing.Size(0, 27)
        Me.lt1.TabIndex = 25
        '
        'Level1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Yellow
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.lt1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Qes1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Marks)
        Me.Controls.Add(Me.Ph)
        Me.Controls.Add(Me.Fifty1)
        Me.Controls.Add(Me.Fifty)
        Me.Controls.Add(Me.Vote)
        Me.Controls.Add(Me.ListBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Level1"
        Me.Text = "Level 1"
        Me.Qes1.ResumeLayout(False)
        Me.Qes1.PerformLayout()
        Me.Qes2.ResumeLayout(False)
        Me.Qes2.PerformLayout()
        Me.Qes3.ResumeLayout(False)
        Me.Qes3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Qes1 As GroupBox
    Friend WithEvents d1 As Button
    Friend WithEvents c1 As Button
    Friend WithEvents b1 As Button
    Friend WithEvents a1 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Marks As Label
    Friend WithEvents Ph As Button
    Friend WithEvents Fifty1 As Button
    Friend WithEvents Fifty As Button
    Friend WithEvents Vote As Button
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents Qes2 As GroupBox
    Friend WithEvents d2 As Button
    Friend WithEvents c2 As Button
    Friend WithEvents b2 As Button
    Friend WithEvents a2 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Qes3 As GroupBox
    Friend WithEvents d3 As Button
    Friend WithEvents c3 As Button
    Friend WithEvents b3 As Button
    Friend WithEvents a3 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents vot1 As Label
    Friend WithEvents vot2 As Label
    Friend WithEvents vot3 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents lt1 As Label
End Class
