<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.RadioButton117 = New System.Windows.Forms.RadioButton
        Me.RadioButton116 = New System.Windows.Forms.RadioButton
        Me.RadioButton115 = New System.Windows.Forms.RadioButton
        Me.RadioButton114 = New System.Windows.Forms.RadioButton
        Me.RadioButton113 = New System.Windows.Forms.RadioButton
        Me.RadioButton112 = New System.Windows.Forms.RadioButton
        Me.RadioButton111 = New System.Windows.Forms.RadioButton
        Me.RadioButton110 = New System.Windows.Forms.RadioButton
        Me.RadioButton109 = New System.Windows.Forms.RadioButton
        Me.RadioButton108 = New System.Windows.Forms.RadioButton
        Me.RadioButton107 = New System.Windows.Forms.RadioButton
        Me.RadioButton106 = New System.Windows.Forms.RadioButton
        Me.RadioButton105 = New System.Windows.Forms.RadioButton
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.RadioButton104 = New System.Windows.Forms.RadioButton
        Me.RadioButton103 = New System.Windows.Forms.RadioButton
        Me.RadioButton102 = New System.Windows.Forms.RadioButton
        Me.RadioButton101 = New System.Windows.Forms.RadioButton
        Me.RadioButton100 = New System.Windows.Forms.RadioButton
        Me.RadioButton99 = New System.Windows.Forms.RadioButton
        Me.RadioButton98 = New System.Windows.Forms.RadioButton
        Me.RadioButton97 = New System.Windows.Forms.RadioButton
        Me.RadioButton96 = New System.Windows.Forms.RadioButton
        Me.RadioButton95 = New System.Windows.Forms.RadioButton
        Me.RadioButton94 = New System.Windows.Forms.RadioButton
        Me.RadioButton93 = New System.Windows.Forms.RadioButton
        Me.RadioButton92 = New System.Windows.Forms.RadioButton
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RadioButton91 = New System.Windows.Forms.RadioButton
        Me.RadioButton90 = New System.Windows.Forms.RadioButton
        Me.RadioButton89 = New System.Windows.Forms.RadioButton
        Me.RadioButton88 = New System.Windows.Forms.RadioButton
        Me.RadioButton87 = New System.Windows.Forms.RadioButton
        Me.RadioButton86 = New System.Windows.Forms.RadioButton
        Me.RadioButton85 = New System.Windows.Forms.RadioButton
        Me.RadioButton84 = New System.Windows.Forms.RadioButton
        Me.RadioButton83 = New System.Windows.Forms.RadioButton
        Me.RadioButton82 = New System.Windows.Forms.RadioButton
        Me.RadioButton81 = New System.Windows.Forms.RadioButton
        Me.RadioButton80 = New System.Windows.Forms.RadioButton
        Me.RadioButton79 = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.RadioButton78 = New System.Windows.Forms.RadioButton
        Me.RadioButton77 = New System.Windows.Forms.RadioButton
        Me.RadioButton76 = New System.Windows.Forms.RadioButton
        Me.RadioButton75 = New System.Windows.Forms.RadioButton
        Me.RadioButton74 = New System.Windows.Forms.RadioButton
        Me.RadioButton73 = New System.Windows.Forms.RadioButton
        Me.RadioButton72 = New System.Windows.Forms.RadioButton
        Me.RadioButton71 = New System.Windows.Forms.RadioButton
        Me.RadioButton70 = New System.Windows.Forms.RadioButton
        Me.RadioButton69 = New System.Windows.Forms.RadioButton
        Me.RadioButton68 = New System.Windows.Forms.RadioButton
        Me.RadioButton67 = New System.Windows.Forms.RadioButton
        Me.RadioButton66 = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RadioButton54 = New System.Windows.Forms.RadioButton
        Me.RadioButton55 = New System.Windows.Forms.RadioButton
        Me.RadioButton56 = New System.Windows.Forms.RadioButton
        Me.RadioButton57 = New System.Windows.Forms.RadioButton
        Me.RadioButton58 = New System.Windows.Forms.RadioButton
        Me.RadioButton59 = New System.Windows.Forms.RadioButton
        Me.RadioButton60 = New System.Windows.Forms.RadioButton
        Me.RadioButton61 = New System.Windows.Forms.RadioButton
        Me.RadioButton62 = New System.Windows.Forms.RadioButton
        Me.RadioButton63 = New System.Windows.Forms.RadioButton
        Me.RadioButton64 = New System.Windows.Forms.RadioButton
        Me.RadioButton65 = New System.Windows.Forms.RadioButton
        Me.RadioButton53 = New System.Windows.Forms.RadioButton
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RadioButton52 = New System.Windows.Forms.RadioButton
        Me.RadioButton51 = New System.Windows.Forms.RadioButton
        Me.RadioButton50 = New System.Windows.Forms.RadioButton
        Me.RadioButton49 = New System.Windows.Forms.RadioButton
        Me.RadioButton48 = New System.Windows.Forms.RadioButton
        Me.RadioButton47 = New System.Windows.Forms.RadioButton
        Me.RadioButton46 = New System.Windows.Forms.RadioButton
        Me.RadioButton45 = New System.Windows.Forms.RadioButton
        Me.RadioButton44 = New System.Windows.Forms.RadioButton
        Me.RadioButton43 = New System.Windows.Forms.RadioButton
        Me.RadioButton42 = New System.Windows.Forms.RadioButton
        Me.RadioButton41 = New System.Windows.Forms.RadioButton
        Me.RadioButton40 = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RadioButton39 = New System.Windows.Forms.RadioButton
        Me.RadioButton38 = New System.Windows.Forms.RadioButton
        Me.RadioButton37 = New System.Windows.Forms.RadioButton
        Me.RadioButton36 = New System.Windows.Forms.RadioButton
        Me.RadioButton35 = New System.Windows.Forms.RadioButton
        Me.RadioButton34 = New System.Windows.Forms.RadioButton
        Me.RadioButton33 = New System.Windows.Forms.RadioButton
        Me.RadioButton32 = New System.Windows.Forms.RadioButton
        Me.RadioButton31 = New System.Windows.Forms.RadioButton
        Me.RadioButton30 = New System.Windows.Forms.RadioButton
        Me.RadioButton29 = New System.Windows.Forms.RadioButton
        Me.RadioButton28 = New System.Windows.Forms.RadioButton
        Me.RadioButton27 = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioButton26 = New System.Windows.Forms.RadioButton
        Me.RadioButton25 = New System.Windows.Forms.RadioButton
        Me.RadioButton24 = New System.Windows.Forms.RadioButton
        Me.RadioButton23 = New System.Windows.Forms.RadioButton
        Me.RadioButton22 = New System.Windows.Forms.RadioButton
        Me.RadioButton21 = New System.Windows.Forms.RadioButton
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.TabPage2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        '
        'TextBox3
        '
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        '
        'TextBox4
        '
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RadioButton117)
        Me.GroupBox9.Controls.Add(Me.RadioButton116)
        Me.GroupBox9.Controls.Add(Me.RadioButton115)
        Me.GroupBox9.Controls.Add(Me.RadioButton114)
        Me.GroupBox9.Controls.Add(Me.RadioButton113)
        Me.GroupBox9.Controls.Add(Me.RadioButton112)
        Me.GroupBox9.Controls.Add(Me.RadioButton111)
        Me.GroupBox9.Controls.Add(Me.RadioButton110)
        Me.GroupBox9.Controls.Add(Me.RadioButton109)
        Me.GroupBox9.Controls.Add(Me.RadioButton108)
        Me.GroupBox9.Controls.Add(Me.RadioButton107)
        Me.GroupBox9.Controls.Add(Me.RadioButton106)
        Me.GroupBox9.Controls.Add(Me.RadioButton105)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'RadioButton117
        '
        resources.ApplyResources(Me.RadioButton117, "RadioButton117")
        Me.RadioButton117.BackColor = System.Drawing.Color.White
        Me.RadioButton117.Name = "RadioButton117"
        Me.RadioButton117.TabStop = True
        Me.RadioButton117.UseVisualStyleBackColor = False
        '
        'RadioButton116
        '
        resources.ApplyResources(Me.RadioButton116, "RadioButton116")
        Me.RadioButton116.BackColor = System.Drawing.Color.White
        Me.RadioButton116.Name = "RadioButton116"
        Me.RadioButton116.TabStop = True
        Me.RadioButton116.UseVisualStyleBackColor = False
        '
        'RadioButton115
        '
        resources.ApplyResources(Me.RadioButton115, "RadioButton115")
        Me.RadioButton115.BackColor = System.Drawing.Color.Gray
        Me.RadioButton115.Name = "RadioButton115"
        Me.RadioButton115.TabStop = True
        Me.RadioButton115.UseVisualStyleBackColor = False
        '
        'RadioButton114
        '
        resources.ApplyResources(Me.RadioButton114, "RadioButton114")
        Me.RadioButton114.BackColor = System.Drawing.Color.Violet
        Me.RadioButton114.Name = "RadioButton114"
        Me.RadioButton114.TabStop = True
        Me.RadioButton114.UseVisualStyleBackColor = False
        '
        'RadioButton113
        '
        resources.ApplyResources(Me.RadioButton113, "RadioButton113")
        Me.RadioButton113.BackColor = System.Drawing.Color.Blue
        Me.RadioButton113.Name = "RadioButton113"
        Me.RadioButton113.TabStop = True
        Me.RadioButton113.UseVisualStyleBackColor = False
        '
        'RadioButton112
        '
        resources.ApplyResources(Me.RadioButton112, "RadioButton112")
        Me.RadioButton112.BackColor = System.Drawing.Color.Green
        Me.RadioButton112.Name = "RadioButton112"
        Me.RadioButton112.TabStop = True
        Me.RadioButton112.UseVisualStyleBackColor = False
        '
        'RadioButton111
        '
        resources.ApplyResources(Me.RadioButton111, "RadioButton111")
        Me.RadioButton111.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton111.Name = "RadioButton111"
        Me.RadioButton111.TabStop = True
        Me.RadioButton111.UseVisualStyleBackColor = False
        '
        'RadioButton110
        '
        resources.ApplyResources(Me.RadioButton110, "RadioButton110")
        Me.RadioButton110.BackColor = System.Drawing.Color.OrangeRed
        Me.RadioButton110.Name = "RadioButton110"
        Me.RadioButton110.TabStop = True
        Me.RadioButton110.UseVisualStyleBackColor = False
        '
        'RadioButton109
        '
        resources.ApplyResources(Me.RadioButton109, "RadioButton109")
        Me.RadioButton109.BackColor = System.Drawing.Color.Red
        Me.RadioButton109.Name = "RadioButton109"
        Me.RadioButton109.TabStop = True
        Me.RadioButton109.UseVisualStyleBackColor = False
        '
        'RadioButton108
        '
        resources.ApplyResources(Me.RadioButton108, "RadioButton108")
        Me.RadioButton108.BackColor = System.Drawing.Color.SaddleBrown
        Me.RadioButton108.Name = "RadioButton108"
        Me.RadioButton108.TabStop = True
        Me.RadioButton108.UseVisualStyleBackColor = False
        '
        'RadioButton107
        '
        resources.ApplyResources(Me.RadioButton107, "RadioButton107")
        Me.RadioButton107.BackColor = System.Drawing.Color.Black
        Me.RadioButton107.ForeColor = System.Drawing.Color.White
        Me.RadioButton107.Name = "RadioButton107"
        Me.RadioButton107.TabStop = True
        Me.RadioButton107.UseVisualStyleBackColor = False
        '
        'RadioButton106
        '
        resources.ApplyResources(Me.RadioButton106, "RadioButton106")
        Me.RadioButton106.BackColor = System.Drawing.Color.Gold
        Me.RadioButton106.Name = "RadioButton106"
        Me.RadioButton106.TabStop = True
        Me.RadioButton106.UseVisualStyleBackColor = False
        '
        'RadioButton105
        '
        resources.ApplyResources(Me.RadioButton105, "RadioButton105")
        Me.RadioButton105.BackColor = System.Drawing.Color.Silver
        Me.RadioButton105.Name = "RadioButton105"
        Me.RadioButton105.TabStop = True
        Me.RadioButton105.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RadioButton104)
        Me.GroupBox8.Controls.Add(Me.RadioButton103)
        Me.GroupBox8.Controls.Add(Me.RadioButton102)
        Me.GroupBox8.Controls.Add(Me.RadioButton101)
        Me.GroupBox8.Controls.Add(Me.RadioButton100)
        Me.GroupBox8.Controls.Add(Me.RadioButton99)
        Me.GroupBox8.Controls.Add(Me.RadioButton98)
        Me.GroupBox8.Controls.Add(Me.RadioButton97)
        Me.GroupBox8.Controls.Add(Me.RadioButton96)
        Me.GroupBox8.Controls.Add(Me.RadioButton95)
        Me.GroupBox8.Controls.Add(Me.RadioButton94)
        Me.GroupBox8.Controls.Add(Me.RadioButton93)
        Me.GroupBox8.Controls.Add(Me.RadioButton92)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'RadioButton104
        '
        resources.ApplyResources(Me.RadioButton104, "RadioButton104")
        Me.RadioButton104.BackColor = System.Drawing.Color.White
        Me.RadioButton104.Name = "RadioButton104"
        Me.RadioButton104.TabStop = True
        Me.RadioButton104.UseVisualStyleBackColor = False
        '
        'RadioButton103
        '
        resources.ApplyResources(Me.RadioButton103, "RadioButton103")
        Me.RadioButton103.BackColor = System.Drawing.Color.White
        Me.RadioButton103.Name = "RadioButton103"
        Me.RadioButton103.TabStop = True
        Me.RadioButton103.UseVisualStyleBackColor = False
        '
        'RadioButton102
        '
        resources.ApplyResources(Me.RadioButton102, "RadioButton102")
        Me.RadioButton102.BackColor = System.Drawing.Color.Gray
        Me.RadioButton102.Name = "RadioButton102"
        Me.RadioButton102.TabStop = True
        Me.RadioButton102.UseVisualStyleBackColor = False
        '
        'RadioButton101
        '
        resources.ApplyResources(Me.RadioButton101, "RadioButton101")
        Me.RadioButton101.BackColor = System.Drawing.Color.Violet
        Me.RadioButton101.Name = "RadioButton101"
        Me.RadioButton101.TabStop = True
        Me.RadioButton101.UseVisualStyleBackColor = False
        '
        'RadioButton100
        '
        resources.ApplyResources(Me.RadioButton100, "RadioButton100")
        Me.RadioButton100.BackColor = System.Drawing.Color.Blue
        Me.RadioButton100.Name = "RadioButton100"
        Me.RadioButton100.TabStop = True
        Me.RadioButton100.UseVisualStyleBackColor = False
        '
        'RadioButton99
        '
        resources.ApplyResources(Me.RadioButton99, "RadioButton99")
        Me.RadioButton99.BackColor = System.Drawing.Color.Green
        Me.RadioButton99.Name = "RadioButton99"
        Me.RadioButton99.TabStop = True
        Me.RadioButton99.UseVisualStyleBackColor = False
        '
        'RadioButton98
        '
        resources.ApplyResources(Me.RadioButton98, "RadioButton98")
        Me.RadioButton98.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton98.Name = "RadioButton98"
        Me.RadioButton98.TabStop = True
        Me.RadioButton98.UseVisualStyleBackColor = False
        '
        'RadioButton97
        '
        resources.ApplyResources(Me.RadioButton97, "RadioButton97")
        Me.RadioButton97.BackColor = System.Drawing.Color.OrangeRed
        Me.RadioButton97.Name = "RadioButton97"
        Me.RadioButton97.TabStop = True
        Me.RadioButton97.UseVisualStyleBackColor = False
        '
        'RadioButton96
        '
        resources.ApplyResources(Me.RadioButton96, "RadioButton96")
        Me.RadioButton96.BackColor = System.Drawing.Color.Red
        Me.RadioButton96.Name = "RadioButton96"
        Me.RadioButton96.TabStop = True
        Me.RadioButton96.UseVisualStyleBackColor = False
        '
        'RadioButton95
        '
        resources.ApplyResources(Me.RadioButton95, "RadioButton95")
        Me.RadioButton95.BackColor = System.Drawing.Color.SaddleBrown
        Me.RadioButton95.Name = "RadioButton95"
        Me.RadioButton95.TabStop = True
        Me.RadioButton95.UseVisualStyleBackColor = False
        '
        'RadioButton94
        '
        resources.ApplyResources(Me.RadioButton94, "RadioButton94")
        Me.RadioButton94.BackColor = System.Drawing.Color.Black
        Me.RadioButton94.ForeColor = System.Drawing.Color.White
        Me.RadioButton94.Name = "RadioButton94"
        Me.RadioButton94.TabStop = True
        Me.RadioButton94.UseVisualStyleBackColor = False
        '
        'RadioButton93
        '
        resources.ApplyResources(Me.RadioButton93, "RadioButton93")
        Me.RadioButton93.BackColor = System.Drawing.Color.Gold
        Me.RadioButton93.Name = "RadioButton93"
        Me.RadioButton93.TabStop = True
        Me.RadioButton93.UseVisualStyleBackColor = False
        '
        'RadioButton92
        '
        resources.ApplyResources(Me.RadioButton92, "RadioButton92")
        Me.RadioButton92.BackColor = System.Drawing.Color.Silver
        Me.RadioButton92.Name = "RadioButton92"
        Me.RadioButton92.TabStop = True
        Me.RadioButton92.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RadioButton91)
        Me.GroupBox7.Controls.Add(Me.RadioButton90)
        Me.GroupBox7.Controls.Add(Me.RadioButton89)
        Me.GroupBox7.Controls.Add(Me.RadioButton88)
        Me.GroupBox7.Controls.Add(Me.RadioButton87)
        Me.GroupBox7.Controls.Add(Me.RadioButton86)
        Me.GroupBox7.Controls.Add(Me.RadioButton85)
        Me.GroupBox7.Controls.Add(Me.RadioButton84)
        Me.GroupBox7.Controls.Add(Me.RadioButton83)
        Me.GroupBox7.Controls.Add(Me.RadioButton82)
        Me.GroupBox7.Controls.Add(Me.RadioButton81)
        Me.GroupBox7.Controls.Add(Me.RadioButton80)
        Me.GroupBox7.Controls.Add(Me.RadioButton79)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'RadioButton91
        '
        resources.ApplyResources(Me.RadioButton91, "RadioButton91")
        Me.RadioButton91.BackColor = System.Drawing.Color.White
        Me.RadioButton91.Name = "RadioButton91"
        Me.RadioButton91.TabStop = True
        Me.RadioButton91.UseVisualStyleBackColor = False
        '
        'RadioButton90
        '
        resources.ApplyResources(Me.RadioButton90, "RadioButton90")
        Me.RadioButton90.BackColor = System.Drawing.Color.White
        Me.RadioButton90.Name = "RadioButton90"
        Me.RadioButton90.TabStop = True
        Me.RadioButton90.UseVisualStyleBackColor = False
        '
        'RadioButton89
        '
        resources.ApplyResources(Me.RadioButton89, "RadioButton89")
        Me.RadioButton89.BackColor = System.Drawing.Color.Gray
        Me.RadioButton89.Name = "RadioButton89"
        Me.RadioButton89.TabStop = True
        Me.RadioButton89.UseVisualStyleBackColor = False
        '
        'RadioButton88
        '
        resources.ApplyResources(Me.RadioButton88, "RadioButton88")
        Me.RadioButton88.BackColor = System.Drawing.Color.Violet
        Me.RadioButton88.Name = "RadioButton88"
        Me.RadioButton88.TabStop = True
        Me.RadioButton88.UseVisualStyleBackColor = False
        '
        'RadioButton87
        '
        resources.ApplyResources(Me.RadioButton87, "RadioButton87")
        Me.RadioButton87.BackColor = System.Drawing.Color.Blue
        Me.RadioButton87.Name = "RadioButton87"
        Me.RadioButton87.TabStop = True
        Me.RadioButton87.UseVisualStyleBackColor = False
        '
        'RadioButton86
        '
        resources.ApplyResources(Me.RadioButton86, "RadioButton86")
        Me.RadioButton86.BackColor = System.Drawing.Color.Green
        Me.RadioButton86.Name = "RadioButton86"
        Me.RadioButton86.TabStop = True
        Me.RadioButton86.UseVisualStyleBackColor = False
        '
        'RadioButton85
        '
        resources.ApplyResources(Me.RadioButton85, "RadioButton85")
        Me.RadioButton85.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton85.Name = "RadioButton85"
        Me.RadioButton85.TabStop = True
        Me.RadioButton85.UseVisualStyleBackColor = False
        '
        'RadioButton84
        '
        resources.ApplyResources(Me.RadioButton84, "RadioButton84")
        Me.RadioButton84.BackColor = System.Drawing.Color.OrangeRed
        Me.RadioButton84.Name = "RadioButton84"
        Me.RadioButton84.TabStop = True
        Me.RadioButton84.UseVisualStyleBackColor = False
        '
        'RadioButton83
        '
        resources.ApplyResources(Me.RadioButton83, "RadioButton83")
        Me.RadioButton83.BackColor = System.Drawing.Color.Red
        Me.RadioButton83.Name = "RadioButton83"
        Me.RadioButton83.TabStop = True
        Me.RadioButton83.UseVisualStyleBackColor = False
        '
        'RadioButton82
        '
        resources.ApplyResources(Me.RadioButton82, "RadioButton82")
        Me.RadioButton82.BackColor = System.Drawing.Color.SaddleBrown
        Me.RadioButton82.Name = "RadioButton82"
        Me.RadioButton82.TabStop = True
        Me.RadioButton82.UseVisualStyleBackColor = False
        '
        'RadioButton81
        '
        resources.ApplyResources(Me.RadioButton81, "RadioButton81")
        Me.RadioButton81.BackColor = System.Drawing.Color.Black
        Me.RadioButton81.ForeColor = System.Drawing.Color.White
        Me.RadioButton81.Name = "RadioButton81"
        Me.RadioButton81.TabStop = True
        Me.RadioButton81.UseVisualStyleBackColor = False
        '
        'RadioButton80
        '
        resources.ApplyResources(Me.RadioButton80, "RadioButton80")
        Me.RadioButton80.BackColor = System.Drawing.Color.Gold
        Me.RadioButton80.Name = "RadioButton80"
        Me.RadioButton80.TabStop = True
        Me.RadioButton80.UseVisualStyleBackColor = False
        '
        'RadioButton79
        '
        resources.ApplyResources(Me.RadioButton79, "RadioButton79")
        Me.RadioButton79.BackColor = System.Drawing.Color.Silver
        Me.RadioButton79.Name = "RadioButton79"
        Me.RadioButton79.TabStop = True
        Me.RadioButton79.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RadioButton78)
        Me.GroupBox6.Controls.Add(Me.RadioButton77)
        Me.GroupBox6.Controls.Add(Me.RadioButton76)
        Me.GroupBox6.Controls.Add(Me.RadioButton75)
        Me.GroupBox6.Controls.Add(Me.RadioButton74)
        Me.GroupBox6.Controls.Add(Me.RadioButton73)
        Me.GroupBox6.Controls.Add(Me.RadioButton72)
        Me.GroupBox6.Controls.Add(Me.RadioButton71)
        Me.GroupBox6.Controls.Add(Me.RadioButton70)
        Me.GroupBox6.Controls.Add(Me.RadioButton69)
        Me.GroupBox6.Controls.Add(Me.RadioButton68)
        Me.GroupBox6.Controls.Add(Me.RadioButton67)
        Me.GroupBox6.Controls.Add(Me.RadioButton66)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'RadioButton78
        '
        resources.ApplyResources(Me.RadioButton78, "RadioButton78")
        Me.RadioButton78.BackColor = System.Drawing.Color.White
        Me.RadioButton78.Name = "RadioButton78"
        Me.RadioButton78.TabStop = True
        Me.RadioButton78.UseVisualStyleBackColor = False
        '
        'RadioButton77
        '
        resources.ApplyResources(Me.RadioButton77, "RadioButton77")
        Me.RadioButton77.BackColor = System.Drawing.Color.White
        Me.RadioButton77.Name = "RadioButton77"
        Me.RadioButton77.TabStop = True
        Me.RadioButton77.UseVisualStyleBackColor = False
        '
        'RadioButton76
        '
        resources.ApplyResources(Me.RadioButton76, "RadioButton76")
        Me.RadioButton76.BackColor = System.Drawing.Color.Gray
        Me.RadioButton76.Name = "RadioButton76"
        Me.RadioButton76.TabStop = True
        Me.RadioButton76.UseVisualStyleBackColor = False
        '
        'RadioButton75
        '
        resources.ApplyResources(Me.RadioButton75, "RadioButton75")
        Me.RadioButton75.BackColor = System.Drawing.Color.Violet
        Me.RadioButton75.Name = "RadioButton75"
        Me.RadioButton75.TabStop = True
        Me.RadioButton75.UseVisualStyleBackColor = False
        '
        'RadioButton74
        '
        resources.ApplyResources(Me.RadioButton74, "RadioButton74")
        Me.RadioButton74.BackColor = System.Drawing.Color.Blue
        Me.RadioButton74.Name = "RadioButton74"
        Me.RadioButton74.TabStop = True
        Me.RadioButton74.UseVisualStyleBackColor = False
        '
        'RadioButton73
        '
        resources.ApplyResources(Me.RadioButton73, "RadioButton73")
        Me.RadioButton73.BackColor = System.Drawing.Color.Green
        Me.RadioButton73.Name = "RadioButton73"
        Me.RadioButton73.TabStop = True
        Me.RadioButton73.UseVisualStyleBackColor = False
        '
        'RadioButton72
        '
        resources.ApplyResources(Me.RadioButton72, "RadioButton72")
        Me.RadioButton72.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton72.Name = "RadioButton72"
        Me.RadioButton72.TabStop = True
        Me.RadioButton72.UseVisualStyleBackColor = False
        '
        'RadioButton71
        '
        resources.ApplyResources(Me.RadioButton71, "RadioButton71")
        Me.RadioButton71.BackColor = System.Drawing.Color.OrangeRed
        Me.RadioButton71.Name = "RadioButton71"
        Me.RadioButton71.TabStop = True
        Me.RadioButton71.UseVisualStyleBackColor = False
        '
        'RadioButton70
        '
        resources.ApplyResources(Me.RadioButton70, "RadioButton70")
        Me.RadioButton70.BackColor = System.Drawing.Color.Red
        Me.RadioButton70.Name = "RadioButton70"
        Me.RadioButton70.TabStop = True
        Me.RadioButton70.UseVisualStyleBackColor = False
        '
        'RadioButton69
        '
        resources.ApplyResources(Me.RadioButton69, "RadioButton69")
        Me.RadioButton69.BackColor = System.Drawing.Color.SaddleBrown
        Me.RadioButton69.Name = "RadioButton69"
        Me.RadioButton69.TabStop = True
        Me.RadioButton69.UseVisualStyleBackColor = False
        '
        'RadioButton68
        '
        resources.ApplyResources(Me.RadioButton68, "RadioButton68")
        Me.RadioButton68.BackColor = System.Drawing.Color.Black
        Me.RadioButton68.ForeColor = System.Drawing.Color.White
        Me.RadioButton68.Name = "RadioButton68"
        Me.RadioButton68.TabStop = True
        Me.RadioButton68.UseVisualStyleBackColor = False
        '
        'RadioButton67
        '
        resources.ApplyResources(Me.RadioButton67, "RadioButton67")
        Me.RadioButton67.BackColor = System.Drawing.Color.Gold
        Me.RadioButton67.Name = "RadioButton67"
        Me.RadioButton67.TabStop = True
        Me.RadioButton67.UseVisualStyleBackColor = False
        '
        'RadioButton66
        '
        resources.ApplyResources(Me.RadioButton66, "RadioButton66")
        Me.RadioButton66.BackColor = System.Drawing.Color.Silver
        Me.RadioButton66.Name = "RadioButton66"
        Me.RadioButton66.TabStop = True
        Me.RadioButton66.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton54)
        Me.GroupBox5.Controls.Add(Me.RadioButton55)
        Me.GroupBox5.Controls.Add(Me.RadioButton56)
        Me.GroupBox5.Controls.Add(Me.RadioButton57)
        Me.GroupBox5.Controls.Add(Me.RadioButton58)
        Me.GroupBox5.Controls.Add(Me.RadioButton59)
        Me.GroupBox5.Controls.Add(Me.RadioButton60)
        Me.GroupBox5.Controls.Add(Me.RadioButton61)
        Me.GroupBox5.Controls.Add(Me.RadioButton62)
        Me.GroupBox5.Controls.Add(Me.RadioButton63)
        Me.GroupBox5.Controls.Add(Me.RadioButton64)
        Me.GroupBox5.Controls.Add(Me.RadioButton65)
        Me.GroupBox5.Controls.Add(Me.RadioButton53)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'RadioButton54
        '
        resources.ApplyResources(Me.RadioButton54, "RadioButton54")
        Me.RadioButton54.BackColor = System.Drawing.Color.Gold
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.TabStop = True
        Me.RadioButton54.UseVisualStyleBackColor = False
        '
        'RadioButton55
        '
        resources.ApplyResources(Me.RadioButton55, "RadioButton55")
        Me.RadioButton55.BackColor = System.Drawing.Color.Black
        Me.RadioButton55.ForeColor = System.Drawing.Color.White
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.TabStop = True
        Me.RadioButton55.UseVisualStyleBackColor = False
        '
        'RadioButton56
        '
        resources.ApplyResources(Me.RadioButton56, "RadioButton56")
        Me.RadioButton56.BackColor = System.Drawing.Color.SaddleBrown
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.TabStop = True
        Me.RadioButton56.UseVisualStyleBackColor = False
        '
        'RadioButton57
        '
        resources.ApplyResources(Me.RadioButton57, "RadioButton57")
        Me.RadioButton57.BackColor = System.Drawing.Color.Red
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.TabStop = True
        Me.RadioButton57.UseVisualStyleBackColor = False
        '
        'RadioButton58
        '
        resources.ApplyResources(Me.RadioButton58, "RadioButton58")
        Me.RadioButton58.BackColor = System.Drawing.Color.OrangeRed
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.TabStop = True
        Me.RadioButton58.UseVisualStyleBackColor = False
        '
        'RadioButton59
        '
        resources.ApplyResources(Me.RadioButton59, "RadioButton59")
        Me.RadioButton59.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.TabStop = True
        Me.RadioButton59.UseVisualStyleBackColor = False
        '
        'RadioButton60
        '
        resources.ApplyResources(Me.RadioButton60, "RadioButton60")
        Me.RadioButton60.BackColor = System.Drawing.Color.Green
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.TabStop = True
        Me.RadioButton60.UseVisualStyleBackColor = False
        '
        'RadioButton61
        '
        resources.ApplyResources(Me.RadioButton61, "RadioButton61")
        Me.RadioButton61.BackColor = System.Drawing.Color.Blue
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.TabStop = True
        Me.RadioButton61.UseVisualStyleBackColor = False
        '
        'RadioButton62
        '
        resources.ApplyResources(Me.RadioButton62, "RadioButton62")
        Me.RadioButton62.BackColor = System.Drawing.Color.Violet
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.TabStop = True
        Me.RadioButton62.UseVisualStyleBackColor = False
        '
        'RadioButton63
        '
        resources.ApplyResources(Me.RadioButton63, "RadioButton63")
        Me.RadioButton63.BackColor = System.Drawing.Color.Gray
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.TabStop = True
        Me.RadioButton63.UseVisualStyleBackColor = False
        '
        'RadioButton64
        '
        resources.ApplyResources(Me.RadioButton64, "RadioButton64")
        Me.RadioButton64.BackColor = System.Drawing.Color.White
        Me.RadioButton64.Name = "RadioButton64"
        Me.RadioButton64.TabStop = True
        Me.RadioButton64.UseVisualStyleBackColor = False
        '
        'RadioButton65
        '
        resources.ApplyResources(Me.RadioButton65, "RadioButton65")
        Me.RadioButton65.BackColor = System.Drawing.Color.White
        Me.RadioButton65.Name = "RadioButton65"
        Me.RadioButton65.TabStop = True
        Me.RadioButton65.UseVisualStyleBackColor = False
        '
        'RadioButton53
        '
        resources.ApplyResources(Me.RadioButton53, "RadioButton53")
        Me.RadioButton53.BackColor = System.Drawing.Color.Silver
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.TabStop = True
        Me.RadioButton53.UseVisualStyleBackColor = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Button2)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton52)
        Me.GroupBox4.Controls.Add(Me.RadioButton51)
        Me.GroupBox4.Controls.Add(Me.RadioButton50)
        Me.GroupBox4.Controls.Add(Me.RadioButton49)
        Me.GroupBox4.Controls.Add(Me.RadioButton48)
        Me.GroupBox4.Controls.Add(Me.RadioButton47)
        Me.GroupBox4.Controls.Add(Me.RadioButton46)
        Me.GroupBox4.Controls.Add(Me.RadioButton45)
        Me.GroupBox4.Controls.Add(Me.RadioButton44)
        Me.GroupBox4.Controls.Add(Me.RadioButton43)
        Me.GroupBox4.Controls.Add(Me.RadioButton42)
        Me.GroupBox4.Controls.Add(Me.RadioButton41)
        Me.GroupBox4.Controls.Add(Me.RadioButton40)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'RadioButton52
        '
        resources.ApplyResources(Me.RadioButton52, "RadioButton52")
        Me.RadioButton52.BackColor = System.Drawing.Color.White
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.TabStop = True
        Me.RadioButton52.UseVisualStyleBackColor = False
        '
        'RadioButton51
        '
        resources.ApplyResources(Me.RadioButton51, "RadioButton51")
        Me.RadioButton51.BackColor = System.Drawing.Color.White
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.TabStop = True
        Me.RadioButton51.UseVisualStyleBackColor = False
        '
        'RadioButton50
        '
        resources.ApplyResources(Me.RadioButton50, "RadioButton50")
        Me.RadioButton50.BackColor = System.Drawing.Color.Gray
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.TabStop = True
        Me.RadioButton50.UseVisualStyleBackColor = False
        '
        'RadioButton49
        '
        resources.ApplyResources(Me.RadioButton49, "RadioButton49")
        Me.RadioButton49.BackColor = System.Drawing.Color.Violet
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.TabStop = True
        Me.RadioButton49.UseVisualStyleBackColor = False
        '
        'RadioButton48
        '
        resources.ApplyResources(Me.RadioButton48, "RadioButton48")
        Me.RadioButton48.BackColor = System.Drawing.Color.Blue
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.TabStop = True
        Me.RadioButton48.UseVisualStyleBackColor = False
        '
        'RadioButton47
        '
        resources.ApplyResources(Me.RadioButton47, "RadioButton47")
        Me.RadioButton47.BackColor = System.Drawing.Color.Green
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.TabStop = True
        Me.RadioButton47.UseVisualStyleBackColor = False
        '
        'RadioButton46
        '
        resources.ApplyResources(Me.RadioButton46, "RadioButton46")
        Me.RadioButton46.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.TabStop = True
        Me.RadioButton46.UseVisualStyleBackColor = False
        '
        'RadioButton45
        '
        resources.ApplyResources(Me.RadioButton45, "RadioButton45")
        Me.RadioButton45.BackColor = System.Drawing.Color.OrangeRed
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.TabStop = True
        Me.RadioButton45.UseVisualStyleBackColor = False
        '
        'RadioButton44
        '
        resources.ApplyResources(Me.RadioButton44, "RadioButton44")
        Me.RadioButton44.BackColor = System.Drawing.Color.Red
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.TabStop = True
        Me.RadioButton44.UseVisualStyleBackColor = False
        '
        'RadioButton43
        '
        resources.ApplyResources(Me.RadioButton43, "RadioButton43")
        Me.RadioButton43.BackColor = System.Drawing.Color.SaddleBrown
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.TabStop = True
        Me.RadioButton43.UseVisualStyleBackColor = False
        '
        'RadioButton42
        '
        resources.ApplyResources(Me.RadioButton42, "RadioButton42")
        Me.RadioButton42.BackColor = System.Drawing.Color.Black
        Me.RadioButton42.ForeColor = System.Drawing.Color.White
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.TabStop = True
        Me.RadioButton42.UseVisualStyleBackColor = False
        '
        'RadioButton41
        '
        resources.ApplyResources(Me.RadioButton41, "RadioButton41")
        Me.RadioButton41.BackColor = System.Drawing.Color.Gold
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.TabStop = True
        Me.RadioButton41.UseVisualStyleBackColor = False
        '
        'RadioButton40
        '
        resources.ApplyResources(Me.RadioButton40, "RadioButton40")
        Me.RadioButton40.BackColor = System.Drawing.Color.Silver
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.TabStop = True
        Me.RadioButton40.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton39)
        Me.GroupBox3.Controls.Add(Me.RadioButton38)
        Me.GroupBox3.Controls.Add(Me.RadioButton37)
        Me.GroupBox3.Controls.Add(Me.RadioButton36)
        Me.GroupBox3.Controls.Add(Me.RadioButton35)
        Me.GroupBox3.Controls.Add(Me.RadioButton34)
        Me.GroupBox3.Controls.Add(Me.RadioButton33)
        Me.GroupBox3.Controls.Add(Me.RadioButton32)
        Me.GroupBox3.Controls.Add(Me.RadioButton31)
        Me.GroupBox3.Controls.Add(Me.RadioButton30)
        Me.GroupBox3.Controls.Add(Me.RadioButton29)
        Me.GroupBox3.Controls.Add(Me.RadioButton28)
        Me.GroupBox3.Controls.Add(Me.RadioButton27)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'RadioButton39
        '
        resources.ApplyResources(Me.RadioButton39, "RadioButton39")
        Me.RadioButton39.BackColor = System.Drawing.Color.White
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.TabStop = True
        Me.RadioButton39.UseVisualStyleBackColor = False
        '
        'RadioButton38
        '
        resources.ApplyResources(Me.RadioButton38, "RadioButton38")
        Me.RadioButton38.BackColor = System.Drawing.Color.White
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.TabStop = True
        Me.RadioButton38.UseVisualStyleBackColor = False
        '
        'RadioButton37
        '
        resources.ApplyResources(Me.RadioButton37, "RadioButton37")
        Me.RadioButton37.BackColor = System.Drawing.Color.Gray
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.TabStop = True
        Me.RadioButton37.UseVisualStyleBackColor = False
        '
        'RadioButton36
        '
        resources.ApplyResources(Me.RadioButton36, "RadioButton36")
        Me.RadioButton36.BackColor = System.Drawing.Color.Violet
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.TabStop = True
        Me.RadioButton36.UseVisualStyleBackColor = False
        '
        'RadioButton35
        '
        resources.ApplyResources(Me.RadioButton35, "RadioButton35")
        Me.RadioButton35.BackColor = System.Drawing.Color.Blue
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.TabStop = True
        Me.RadioButton35.UseVisualStyleBackColor = False
        '
        'RadioButton34
        '
        resources.ApplyResources(Me.RadioButton34, "RadioButton34")
        Me.RadioButton34.BackColor = System.Drawing.Color.Green
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.TabStop = True
        Me.RadioButton34.UseVisualStyleBackColor = False
        '
        'RadioButton33
        '
        resources.ApplyResources(Me.RadioButton33, "RadioButton33")
        Me.RadioButton33.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.TabStop = True
        Me.RadioButton33.UseVisualStyleBackColor = False
        '
        'RadioButton32
        '
        resources.ApplyResources(Me.RadioButton32, "RadioButton32")
        Me.RadioButton32.BackColor = System.Drawing.Color.OrangeRed
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.TabStop = True
        Me.RadioButton32.UseVisualStyleBackColor = False
        '
        'RadioButton31
        '
        resources.ApplyResources(Me.RadioButton31, "RadioButton31")
        Me.RadioButton31.BackColor = System.Drawing.Color.Red
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.UseVisualStyleBackColor = False
        '
        'RadioButton30
        '
        resources.ApplyResources(Me.RadioButton30, "RadioButton30")
        Me.RadioButton30.BackColor = System.Drawing.Color.SaddleBrown
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.UseVisualStyleBackColor = False
        '
        'RadioButton29
        '
        resources.ApplyResources(Me.RadioButton29, "RadioButton29")
        Me.RadioButton29.BackColor = System.Drawing.Color.Black
        Me.RadioButton29.ForeColor = System.Drawing.Color.White
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.UseVisualStyleBackColor = False
        '
        'RadioButton28
        '
        resources.ApplyResources(Me.RadioButton28, "RadioButton28")
        Me.RadioButton28.BackColor = System.Drawing.Color.Gold
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.UseVisualStyleBackColor = False
        '
        'RadioButton27
        '
        resources.ApplyResources(Me.RadioButton27, "RadioButton27")
        Me.RadioButton27.BackColor = System.Drawing.Color.Silver
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton26)
        Me.GroupBox2.Controls.Add(Me.RadioButton25)
        Me.GroupBox2.Controls.Add(Me.RadioButton24)
        Me.GroupBox2.Controls.Add(Me.RadioButton23)
        Me.GroupBox2.Controls.Add(Me.RadioButton22)
        Me.GroupBox2.Controls.Add(Me.RadioButton21)
        Me.GroupBox2.Controls.Add(Me.RadioButton20)
        Me.GroupBox2.Controls.Add(Me.RadioButton19)
        Me.GroupBox2.Controls.Add(Me.RadioButton18)
        Me.GroupBox2.Controls.Add(Me.RadioButton17)
        Me.GroupBox2.Controls.Add(Me.RadioButton16)
        Me.GroupBox2.Controls.Add(Me.RadioButton15)
        Me.GroupBox2.Controls.Add(Me.RadioButton14)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'RadioButton26
        '
        resources.ApplyResources(Me.RadioButton26, "RadioButton26")
        Me.RadioButton26.BackColor = System.Drawing.Color.White
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.UseVisualStyleBackColor = False
        '
        'RadioButton25
        '
        resources.ApplyResources(Me.RadioButton25, "RadioButton25")
        Me.RadioButton25.BackColor = System.Drawing.Color.White
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.UseVisualStyleBackColor = False
        '
        'RadioButton24
        '
        resources.ApplyResources(Me.RadioButton24, "RadioButton24")
        Me.RadioButton24.BackColor = System.Drawing.Color.Gray
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.UseVisualStyleBackColor = False
        '
        'RadioButton23
        '
        resources.ApplyResources(Me.RadioButton23, "RadioButton23")
        Me.RadioButton23.BackColor = System.Drawing.Color.Violet
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.UseVisualStyleBackColor = False
        '
        'RadioButton22
        '
        resources.ApplyResources(Me.RadioButton22, "RadioButton22")
        Me.RadioButton22.BackColor = System.Drawing.Color.Blue
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.UseVisualStyleBackColor = False
        '
        'RadioButton21
        '
        resources.ApplyResources(Me.RadioButton21, "RadioButton21")
        Me.RadioButton21.BackColor = System.Drawing.Color.Green
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.UseVisualStyleBackColor = False
        '
        'RadioButton20
        '
        resources.ApplyResources(Me.RadioButton20, "RadioButton20")
        Me.RadioButton20.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.UseVisualStyleBackColor = False
        '
        'RadioButton19
        '
        resources.ApplyResources(Me.RadioButton19, "RadioButton19")
        Me.RadioButton19.BackColor = System.Drawing.Color.OrangeRed
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.UseVisualStyleBackColor = False
        '
        'RadioButton18
        '
        resources.ApplyResources(Me.RadioButton18, "RadioButton18")
        Me.RadioButton18.BackColor = System.Drawing.Color.Red
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.UseVisualStyleBackColor = False
        '
        'RadioButton17
        '
        resources.ApplyResources(Me.RadioButton17, "RadioButton17")
        Me.RadioButton17.BackColor = System.Drawing.Color.SaddleBrown
        Me.RadioButton17.ForeColor = System.Drawing.Color.Black
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.UseVisualStyleBackColor = False
        '
        'RadioButton16
        '
        resources.ApplyResources(Me.RadioButton16, "RadioButton16")
        Me.RadioButton16.BackColor = System.Drawing.Color.Black
        Me.RadioButton16.ForeColor = System.Drawing.Color.White
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.UseVisualStyleBackColor = False
        '
        'RadioButton15
        '
        resources.ApplyResources(Me.RadioButton15, "RadioButton15")
        Me.RadioButton15.BackColor = System.Drawing.Color.Gold
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.UseVisualStyleBackColor = False
        '
        'RadioButton14
        '
        resources.ApplyResources(Me.RadioButton14, "RadioButton14")
        Me.RadioButton14.BackColor = System.Drawing.Color.Silver
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton13)
        Me.GroupBox1.Controls.Add(Me.RadioButton12)
        Me.GroupBox1.Controls.Add(Me.RadioButton11)
        Me.GroupBox1.Controls.Add(Me.RadioButton10)
        Me.GroupBox1.Controls.Add(Me.RadioButton9)
        Me.GroupBox1.Controls.Add(Me.RadioButton8)
        Me.GroupBox1.Controls.Add(Me.RadioButton7)
        Me.GroupBox1.Controls.Add(Me.RadioButton6)
        Me.GroupBox1.Controls.Add(Me.RadioButton5)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'RadioButton13
        '
        resources.ApplyResources(Me.RadioButton13, "RadioButton13")
        Me.RadioButton13.BackColor = System.Drawing.Color.White
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.UseVisualStyleBackColor = False
        '
        'RadioButton12
        '
        resources.ApplyResources(Me.RadioButton12, "RadioButton12")
        Me.RadioButton12.BackColor = System.Drawing.Color.White
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.UseVisualStyleBackColor = False
        '
        'RadioButton11
        '
        resources.ApplyResources(Me.RadioButton11, "RadioButton11")
        Me.RadioButton11.BackColor = System.Drawing.Color.Gray
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.UseVisualStyleBackColor = False
        '
        'RadioButton10
        '
        resources.ApplyResources(Me.RadioButton10, "RadioButton10")
        Me.RadioButton10.BackColor = System.Drawing.Color.Violet
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.UseVisualStyleBackColor = False
        '
        'RadioButton9
        '
        resources.ApplyResources(Me.RadioButton9, "RadioButton9")
        Me.RadioButton9.BackColor = System.Drawing.Color.Blue
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.UseVisualStyleBackColor = False
        '
        'RadioButton8
        '
        resources.ApplyResources(Me.RadioButton8, "RadioButton8")
        Me.RadioButton8.BackColor = System.Drawing.Color.Green
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.UseVisualStyleBackColor = False
        '
        'RadioButton7
        '
        resources.ApplyResources(Me.RadioButton7, "RadioButton7")
        Me.RadioButton7.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton7.ForeColor = System.Drawing.Color.Black
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.UseVisualStyleBackColor = False
        '
        'RadioButton6
        '
        resources.ApplyResources(Me.RadioButton6, "RadioButton6")
        Me.RadioButton6.BackColor = System.Drawing.Color.OrangeRed
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.UseVisualStyleBackColor = False
        '
        'RadioButton5
        '
        resources.ApplyResources(Me.RadioButton5, "RadioButton5")
        Me.RadioButton5.BackColor = System.Drawing.Color.Red
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.UseVisualStyleBackColor = False
        '
        'RadioButton4
        '
        resources.ApplyResources(Me.RadioButton4, "RadioButton4")
        Me.RadioButton4.BackColor = System.Drawing.Color.SaddleBrown
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'RadioButton3
        '
        resources.ApplyResources(Me.RadioButton3, "RadioButton3")
        Me.RadioButton3.BackColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.RadioButton3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.RadioButton3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.RadioButton3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.RadioButton3.ForeColor = System.Drawing.Color.BlanchedAlmond
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        resources.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.BackColor = System.Drawing.Color.Gold
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        resources.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.BackColor = System.Drawing.Color.Silver
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Name = "Label5"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'LinkLabel2
        '
        resources.ApplyResources(Me.LinkLabel2, "LinkLabel2")
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.TabStop = True
        '
        'Form1
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CausesValidation = False
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton77 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton76 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton75 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton74 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton73 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton72 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton71 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton70 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton69 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton54 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton55 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton56 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton57 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton58 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton59 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton60 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton61 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton62 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton63 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton64 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton53 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton52 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton51 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton50 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton49 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton48 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton47 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton46 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton45 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton44 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton43 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton42 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton41 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton40 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton39 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
End Class
