Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Amberlabel = New System.Windows.Forms.Label()
        Me.Amber1 = New System.Windows.Forms.Button()
        Me.Amber2 = New System.Windows.Forms.Button()
        Me.Amber4 = New System.Windows.Forms.Button()
        Me.Amber3 = New System.Windows.Forms.Button()
        Me.Ambertext = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Infobox = New System.Windows.Forms.RichTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Del = New System.Windows.Forms.Button()
        Me.Craft1 = New System.Windows.Forms.Button()
        Me.Clear = New System.Windows.Forms.Button()
        Me.Geminfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.Ametext = New System.Windows.Forms.Label()
        Me.Ame4 = New System.Windows.Forms.Button()
        Me.Ame3 = New System.Windows.Forms.Button()
        Me.Ame2 = New System.Windows.Forms.Button()
        Me.Ame1 = New System.Windows.Forms.Button()
        Me.Amelabel = New System.Windows.Forms.Label()
        Me.Aquatext = New System.Windows.Forms.Label()
        Me.Aqua4 = New System.Windows.Forms.Button()
        Me.Aqua3 = New System.Windows.Forms.Button()
        Me.Aqua2 = New System.Windows.Forms.Button()
        Me.Aqua1 = New System.Windows.Forms.Button()
        Me.Aqualabel = New System.Windows.Forms.Label()
        Me.Azutext = New System.Windows.Forms.Label()
        Me.Azu4 = New System.Windows.Forms.Button()
        Me.Azu3 = New System.Windows.Forms.Button()
        Me.Azu2 = New System.Windows.Forms.Button()
        Me.Azu1 = New System.Windows.Forms.Button()
        Me.Azulabel = New System.Windows.Forms.Label()
        Me.Aventext = New System.Windows.Forms.Label()
        Me.Aven4 = New System.Windows.Forms.Button()
        Me.Aven3 = New System.Windows.Forms.Button()
        Me.Aven2 = New System.Windows.Forms.Button()
        Me.Aven1 = New System.Windows.Forms.Button()
        Me.Avenlabel = New System.Windows.Forms.Label()
        Me.Fluotext = New System.Windows.Forms.Label()
        Me.Fluo4 = New System.Windows.Forms.Button()
        Me.Fluo3 = New System.Windows.Forms.Button()
        Me.Fluo2 = New System.Windows.Forms.Button()
        Me.Fluo1 = New System.Windows.Forms.Button()
        Me.Fluolabel = New System.Windows.Forms.Label()
        Me.Garnettext = New System.Windows.Forms.Label()
        Me.Garnet4 = New System.Windows.Forms.Button()
        Me.Garnet3 = New System.Windows.Forms.Button()
        Me.Garnet2 = New System.Windows.Forms.Button()
        Me.Garnet1 = New System.Windows.Forms.Button()
        Me.Garnetlabel = New System.Windows.Forms.Label()
        Me.Emeraldtext = New System.Windows.Forms.Label()
        Me.Emerald4 = New System.Windows.Forms.Button()
        Me.Emerald3 = New System.Windows.Forms.Button()
        Me.Emerald2 = New System.Windows.Forms.Button()
        Me.Emerald1 = New System.Windows.Forms.Button()
        Me.Emeraldlabel = New System.Windows.Forms.Label()
        Me.Diamondtext = New System.Windows.Forms.Label()
        Me.Diamond4 = New System.Windows.Forms.Button()
        Me.Diamond3 = New System.Windows.Forms.Button()
        Me.Diamond2 = New System.Windows.Forms.Button()
        Me.Diamond1 = New System.Windows.Forms.Button()
        Me.Diamondlabel = New System.Windows.Forms.Label()
        Me.Citrinetext = New System.Windows.Forms.Label()
        Me.Citrine4 = New System.Windows.Forms.Button()
        Me.Citrine3 = New System.Windows.Forms.Button()
        Me.Citrine2 = New System.Windows.Forms.Button()
        Me.Citrine1 = New System.Windows.Forms.Button()
        Me.Citrinelabel = New System.Windows.Forms.Label()
        Me.Pearltext = New System.Windows.Forms.Label()
        Me.Pearl4 = New System.Windows.Forms.Button()
        Me.Pearl3 = New System.Windows.Forms.Button()
        Me.Pearl2 = New System.Windows.Forms.Button()
        Me.Pearl1 = New System.Windows.Forms.Button()
        Me.Pearllabel = New System.Windows.Forms.Label()
        Me.Peridottext = New System.Windows.Forms.Label()
        Me.Peridot4 = New System.Windows.Forms.Button()
        Me.Peridot3 = New System.Windows.Forms.Button()
        Me.Peridot2 = New System.Windows.Forms.Button()
        Me.Peridot1 = New System.Windows.Forms.Button()
        Me.Peridotlabel = New System.Windows.Forms.Label()
        Me.Opaltext = New System.Windows.Forms.Label()
        Me.Opal4 = New System.Windows.Forms.Button()
        Me.Opal3 = New System.Windows.Forms.Button()
        Me.Opal2 = New System.Windows.Forms.Button()
        Me.Opal1 = New System.Windows.Forms.Button()
        Me.Opallabel = New System.Windows.Forms.Label()
        Me.Jaspertext = New System.Windows.Forms.Label()
        Me.Jasper4 = New System.Windows.Forms.Button()
        Me.Jasper3 = New System.Windows.Forms.Button()
        Me.Jasper2 = New System.Windows.Forms.Button()
        Me.Jasper1 = New System.Windows.Forms.Button()
        Me.Jasperlabel = New System.Windows.Forms.Label()
        Me.Jadetext = New System.Windows.Forms.Label()
        Me.Jade4 = New System.Windows.Forms.Button()
        Me.Jade3 = New System.Windows.Forms.Button()
        Me.Jade2 = New System.Windows.Forms.Button()
        Me.Jade1 = New System.Windows.Forms.Button()
        Me.Jadelabel = New System.Windows.Forms.Label()
        Me.Stats = New System.Windows.Forms.Button()
        Me.Resetfilt = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Physical = New System.Windows.Forms.Button()
        Me.Spineltext = New System.Windows.Forms.Label()
        Me.Spinel4 = New System.Windows.Forms.Button()
        Me.Spinel3 = New System.Windows.Forms.Button()
        Me.Spinel2 = New System.Windows.Forms.Button()
        Me.Spinel1 = New System.Windows.Forms.Button()
        Me.Spinellabel = New System.Windows.Forms.Label()
        Me.Tanzanitetext = New System.Windows.Forms.Label()
        Me.Tanzanite4 = New System.Windows.Forms.Button()
        Me.Tanzanite3 = New System.Windows.Forms.Button()
        Me.Tanzanite2 = New System.Windows.Forms.Button()
        Me.Tanzanite1 = New System.Windows.Forms.Button()
        Me.Tanzanitelabel = New System.Windows.Forms.Label()
        Me.Sapphiretext = New System.Windows.Forms.Label()
        Me.Sapphire4 = New System.Windows.Forms.Button()
        Me.Sapphire3 = New System.Windows.Forms.Button()
        Me.Sapphire2 = New System.Windows.Forms.Button()
        Me.Sapphire1 = New System.Windows.Forms.Button()
        Me.Sapphirelabel = New System.Windows.Forms.Label()
        Me.Rubytext = New System.Windows.Forms.Label()
        Me.Ruby4 = New System.Windows.Forms.Button()
        Me.Ruby3 = New System.Windows.Forms.Button()
        Me.Ruby2 = New System.Windows.Forms.Button()
        Me.Ruby1 = New System.Windows.Forms.Button()
        Me.Rubylabel = New System.Windows.Forms.Label()
        Me.Rhodonitetext = New System.Windows.Forms.Label()
        Me.Rhodonite4 = New System.Windows.Forms.Button()
        Me.Rhodonite3 = New System.Windows.Forms.Button()
        Me.Rhodonite2 = New System.Windows.Forms.Button()
        Me.Rhodonite1 = New System.Windows.Forms.Button()
        Me.Rhodonitelabel = New System.Windows.Forms.Label()
        Me.Tourmalinetext = New System.Windows.Forms.Label()
        Me.Tourmaline4 = New System.Windows.Forms.Button()
        Me.Tourmaline3 = New System.Windows.Forms.Button()
        Me.Tourmaline2 = New System.Windows.Forms.Button()
        Me.Tourmaline1 = New System.Windows.Forms.Button()
        Me.Tourmalinelabel = New System.Windows.Forms.Label()
        Me.Spellcasting = New System.Windows.Forms.Button()
        Me.Sort = New System.Windows.Forms.Button()
        Me.Sortlow = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Amberlabel
        '
        Me.Amberlabel.AutoSize = True
        Me.Amberlabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Amberlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amberlabel.Location = New System.Drawing.Point(12, 9)
        Me.Amberlabel.Name = "Amberlabel"
        Me.Amberlabel.Padding = New System.Windows.Forms.Padding(18, 0, 18, 0)
        Me.Amberlabel.Size = New System.Drawing.Size(106, 25)
        Me.Amberlabel.TabIndex = 0
        Me.Amberlabel.Text = "Amber"
        '
        'Amber1
        '
        Me.Amber1.Location = New System.Drawing.Point(12, 37)
        Me.Amber1.Name = "Amber1"
        Me.Amber1.Size = New System.Drawing.Size(50, 23)
        Me.Amber1.TabIndex = 1
        Me.Amber1.Text = "Shard"
        Me.Amber1.UseVisualStyleBackColor = True
        '
        'Amber2
        '
        Me.Amber2.Location = New System.Drawing.Point(68, 37)
        Me.Amber2.Name = "Amber2"
        Me.Amber2.Size = New System.Drawing.Size(50, 23)
        Me.Amber2.TabIndex = 2
        Me.Amber2.Text = "Pebble"
        Me.Amber2.UseVisualStyleBackColor = True
        '
        'Amber4
        '
        Me.Amber4.Location = New System.Drawing.Point(68, 66)
        Me.Amber4.Name = "Amber4"
        Me.Amber4.Size = New System.Drawing.Size(50, 23)
        Me.Amber4.TabIndex = 4
        Me.Amber4.Text = "Rock"
        Me.Amber4.UseVisualStyleBackColor = True
        '
        'Amber3
        '
        Me.Amber3.Location = New System.Drawing.Point(12, 66)
        Me.Amber3.Name = "Amber3"
        Me.Amber3.Size = New System.Drawing.Size(50, 23)
        Me.Amber3.TabIndex = 3
        Me.Amber3.Text = "Stone"
        Me.Amber3.UseVisualStyleBackColor = True
        '
        'Ambertext
        '
        Me.Ambertext.AutoSize = True
        Me.Ambertext.Location = New System.Drawing.Point(14, 92)
        Me.Ambertext.Name = "Ambertext"
        Me.Ambertext.Size = New System.Drawing.Size(101, 39)
        Me.Ambertext.TabIndex = 5
        Me.Ambertext.Text = "WIS score and Max" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Increase by 1 Hour" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Ambertext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(700, 9)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(325, 316)
        Me.ListBox1.TabIndex = 6
        '
        'Infobox
        '
        Me.Infobox.Location = New System.Drawing.Point(701, 378)
        Me.Infobox.Name = "Infobox"
        Me.Infobox.Size = New System.Drawing.Size(324, 261)
        Me.Infobox.TabIndex = 7
        Me.Infobox.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(697, 362)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(169, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Potion Description (for copy paste)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Del
        '
        Me.Del.Location = New System.Drawing.Point(899, 331)
        Me.Del.Name = "Del"
        Me.Del.Size = New System.Drawing.Size(60, 23)
        Me.Del.TabIndex = 9
        Me.Del.Text = "Delete"
        Me.Del.UseVisualStyleBackColor = True
        '
        'Craft1
        '
        Me.Craft1.Location = New System.Drawing.Point(833, 331)
        Me.Craft1.Name = "Craft1"
        Me.Craft1.Size = New System.Drawing.Size(60, 23)
        Me.Craft1.TabIndex = 10
        Me.Craft1.Text = "Craft"
        Me.Craft1.UseVisualStyleBackColor = True
        '
        'Clear
        '
        Me.Clear.Location = New System.Drawing.Point(965, 331)
        Me.Clear.Name = "Clear"
        Me.Clear.Size = New System.Drawing.Size(60, 23)
        Me.Clear.TabIndex = 11
        Me.Clear.Text = "Clear"
        Me.Clear.UseVisualStyleBackColor = True
        '
        'Ametext
        '
        Me.Ametext.AutoSize = True
        Me.Ametext.Location = New System.Drawing.Point(149, 92)
        Me.Ametext.Name = "Ametext"
        Me.Ametext.Size = New System.Drawing.Size(98, 26)
        Me.Ametext.TabIndex = 17
        Me.Ametext.Text = "INT score and Max" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Increase by 1 Hour" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Ametext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ame4
        '
        Me.Ame4.Location = New System.Drawing.Point(203, 66)
        Me.Ame4.Name = "Ame4"
        Me.Ame4.Size = New System.Drawing.Size(50, 23)
        Me.Ame4.TabIndex = 16
        Me.Ame4.Text = "Rock"
        Me.Ame4.UseVisualStyleBackColor = True
        '
        'Ame3
        '
        Me.Ame3.Location = New System.Drawing.Point(147, 66)
        Me.Ame3.Name = "Ame3"
        Me.Ame3.Size = New System.Drawing.Size(50, 23)
        Me.Ame3.TabIndex = 15
        Me.Ame3.Text = "Stone"
        Me.Ame3.UseVisualStyleBackColor = True
        '
        'Ame2
        '
        Me.Ame2.Location = New System.Drawing.Point(203, 37)
        Me.Ame2.Name = "Ame2"
        Me.Ame2.Size = New System.Drawing.Size(50, 23)
        Me.Ame2.TabIndex = 14
        Me.Ame2.Text = "Pebble"
        Me.Ame2.UseVisualStyleBackColor = True
        '
        'Ame1
        '
        Me.Ame1.Location = New System.Drawing.Point(147, 37)
        Me.Ame1.Name = "Ame1"
        Me.Ame1.Size = New System.Drawing.Size(50, 23)
        Me.Ame1.TabIndex = 13
        Me.Ame1.Text = "Shard"
        Me.Ame1.UseVisualStyleBackColor = True
        '
        'Amelabel
        '
        Me.Amelabel.AutoSize = True
        Me.Amelabel.BackColor = System.Drawing.Color.DarkOrchid
        Me.Amelabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amelabel.Location = New System.Drawing.Point(147, 9)
        Me.Amelabel.Name = "Amelabel"
        Me.Amelabel.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Amelabel.Size = New System.Drawing.Size(106, 25)
        Me.Amelabel.TabIndex = 12
        Me.Amelabel.Text = "Amethyst"
        '
        'Aquatext
        '
        Me.Aquatext.AutoSize = True
        Me.Aquatext.Location = New System.Drawing.Point(272, 92)
        Me.Aquatext.Name = "Aquatext"
        Me.Aquatext.Size = New System.Drawing.Size(134, 52)
        Me.Aquatext.TabIndex = 23
        Me.Aquatext.Text = "Removes Exhaustion," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cures Disease and Poison," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Heal Max from Hit Die" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Aquatext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aqua4
        '
        Me.Aqua4.Location = New System.Drawing.Point(341, 66)
        Me.Aqua4.Name = "Aqua4"
        Me.Aqua4.Size = New System.Drawing.Size(50, 23)
        Me.Aqua4.TabIndex = 22
        Me.Aqua4.Text = "Rock"
        Me.Aqua4.UseVisualStyleBackColor = True
        '
        'Aqua3
        '
        Me.Aqua3.Location = New System.Drawing.Point(285, 66)
        Me.Aqua3.Name = "Aqua3"
        Me.Aqua3.Size = New System.Drawing.Size(50, 23)
        Me.Aqua3.TabIndex = 21
        Me.Aqua3.Text = "Stone"
        Me.Aqua3.UseVisualStyleBackColor = True
        '
        'Aqua2
        '
        Me.Aqua2.Location = New System.Drawing.Point(341, 37)
        Me.Aqua2.Name = "Aqua2"
        Me.Aqua2.Size = New System.Drawing.Size(50, 23)
        Me.Aqua2.TabIndex = 20
        Me.Aqua2.Text = "Pebble"
        Me.Aqua2.UseVisualStyleBackColor = True
        '
        'Aqua1
        '
        Me.Aqua1.Location = New System.Drawing.Point(285, 37)
        Me.Aqua1.Name = "Aqua1"
        Me.Aqua1.Size = New System.Drawing.Size(50, 23)
        Me.Aqua1.TabIndex = 19
        Me.Aqua1.Text = "Shard"
        Me.Aqua1.UseVisualStyleBackColor = True
        '
        'Aqualabel
        '
        Me.Aqualabel.AutoSize = True
        Me.Aqualabel.BackColor = System.Drawing.Color.Aqua
        Me.Aqualabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aqualabel.Location = New System.Drawing.Point(285, 9)
        Me.Aqualabel.Name = "Aqualabel"
        Me.Aqualabel.Padding = New System.Windows.Forms.Padding(6, 3, 5, 2)
        Me.Aqualabel.Size = New System.Drawing.Size(106, 25)
        Me.Aqualabel.TabIndex = 18
        Me.Aqualabel.Text = "Aquamarine"
        '
        'Azutext
        '
        Me.Azutext.AutoSize = True
        Me.Azutext.Location = New System.Drawing.Point(569, 92)
        Me.Azutext.Name = "Azutext"
        Me.Azutext.Size = New System.Drawing.Size(103, 26)
        Me.Azutext.TabIndex = 29
        Me.Azutext.Text = "CON score and Max" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Increase by 1 Hour" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Azutext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Azu4
        '
        Me.Azu4.Location = New System.Drawing.Point(623, 66)
        Me.Azu4.Name = "Azu4"
        Me.Azu4.Size = New System.Drawing.Size(50, 23)
        Me.Azu4.TabIndex = 28
        Me.Azu4.Text = "Rock"
        Me.Azu4.UseVisualStyleBackColor = True
        '
        'Azu3
        '
        Me.Azu3.Location = New System.Drawing.Point(567, 66)
        Me.Azu3.Name = "Azu3"
        Me.Azu3.Size = New System.Drawing.Size(50, 23)
        Me.Azu3.TabIndex = 27
        Me.Azu3.Text = "Stone"
        Me.Azu3.UseVisualStyleBackColor = True
        '
        'Azu2
        '
        Me.Azu2.Location = New System.Drawing.Point(623, 37)
        Me.Azu2.Name = "Azu2"
        Me.Azu2.Size = New System.Drawing.Size(50, 23)
        Me.Azu2.TabIndex = 26
        Me.Azu2.Text = "Pebble"
        Me.Azu2.UseVisualStyleBackColor = True
        '
        'Azu1
        '
        Me.Azu1.Location = New System.Drawing.Point(567, 37)
        Me.Azu1.Name = "Azu1"
        Me.Azu1.Size = New System.Drawing.Size(50, 23)
        Me.Azu1.TabIndex = 25
        Me.Azu1.Text = "Shard"
        Me.Azu1.UseVisualStyleBackColor = True
        '
        'Azulabel
        '
        Me.Azulabel.AutoSize = True
        Me.Azulabel.BackColor = System.Drawing.Color.RoyalBlue
        Me.Azulabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Azulabel.Location = New System.Drawing.Point(567, 9)
        Me.Azulabel.Name = "Azulabel"
        Me.Azulabel.Padding = New System.Windows.Forms.Padding(16, 0, 16, 0)
        Me.Azulabel.Size = New System.Drawing.Size(105, 25)
        Me.Azulabel.TabIndex = 24
        Me.Azulabel.Text = "Azurite"
        '
        'Aventext
        '
        Me.Aventext.AutoSize = True
        Me.Aventext.Location = New System.Drawing.Point(428, 92)
        Me.Aventext.Name = "Aventext"
        Me.Aventext.Size = New System.Drawing.Size(102, 26)
        Me.Aventext.TabIndex = 35
        Me.Aventext.Text = "DEX score and Max" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Increase by 1 Hour" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Aventext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aven4
        '
        Me.Aven4.Location = New System.Drawing.Point(482, 66)
        Me.Aven4.Name = "Aven4"
        Me.Aven4.Size = New System.Drawing.Size(50, 23)
        Me.Aven4.TabIndex = 34
        Me.Aven4.Text = "Rock"
        Me.Aven4.UseVisualStyleBackColor = True
        '
        'Aven3
        '
        Me.Aven3.Location = New System.Drawing.Point(426, 66)
        Me.Aven3.Name = "Aven3"
        Me.Aven3.Size = New System.Drawing.Size(50, 23)
        Me.Aven3.TabIndex = 33
        Me.Aven3.Text = "Stone"
        Me.Aven3.UseVisualStyleBackColor = True
        '
        'Aven2
        '
        Me.Aven2.Location = New System.Drawing.Point(482, 37)
        Me.Aven2.Name = "Aven2"
        Me.Aven2.Size = New System.Drawing.Size(50, 23)
        Me.Aven2.TabIndex = 32
        Me.Aven2.Text = "Pebble"
        Me.Aven2.UseVisualStyleBackColor = True
        '
        'Aven1
        '
        Me.Aven1.Location = New System.Drawing.Point(426, 37)
        Me.Aven1.Name = "Aven1"
        Me.Aven1.Size = New System.Drawing.Size(50, 23)
        Me.Aven1.TabIndex = 31
        Me.Aven1.Text = "Shard"
        Me.Aven1.UseVisualStyleBackColor = True
        '
        'Avenlabel
        '
        Me.Avenlabel.AutoSize = True
        Me.Avenlabel.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Avenlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Avenlabel.Location = New System.Drawing.Point(426, 9)
        Me.Avenlabel.Name = "Avenlabel"
        Me.Avenlabel.Size = New System.Drawing.Size(106, 25)
        Me.Avenlabel.TabIndex = 30
        Me.Avenlabel.Text = "Aventurine"
        '
        'Fluotext
        '
        Me.Fluotext.AutoSize = True
        Me.Fluotext.Location = New System.Drawing.Point(415, 227)
        Me.Fluotext.Name = "Fluotext"
        Me.Fluotext.Size = New System.Drawing.Size(133, 26)
        Me.Fluotext.TabIndex = 65
        Me.Fluotext.Text = "Effects of RAGE for 1 min" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " with bonus melee damage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Fluotext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fluo4
        '
        Me.Fluo4.Location = New System.Drawing.Point(482, 201)
        Me.Fluo4.Name = "Fluo4"
        Me.Fluo4.Size = New System.Drawing.Size(50, 23)
        Me.Fluo4.TabIndex = 64
        Me.Fluo4.Text = "Rock"
        Me.Fluo4.UseVisualStyleBackColor = True
        '
        'Fluo3
        '
        Me.Fluo3.Location = New System.Drawing.Point(426, 201)
        Me.Fluo3.Name = "Fluo3"
        Me.Fluo3.Size = New System.Drawing.Size(50, 23)
        Me.Fluo3.TabIndex = 63
        Me.Fluo3.Text = "Stone"
        Me.Fluo3.UseVisualStyleBackColor = True
        '
        'Fluo2
        '
        Me.Fluo2.Location = New System.Drawing.Point(482, 172)
        Me.Fluo2.Name = "Fluo2"
        Me.Fluo2.Size = New System.Drawing.Size(50, 23)
        Me.Fluo2.TabIndex = 62
        Me.Fluo2.Text = "Pebble"
        Me.Fluo2.UseVisualStyleBackColor = True
        '
        'Fluo1
        '
        Me.Fluo1.Location = New System.Drawing.Point(426, 172)
        Me.Fluo1.Name = "Fluo1"
        Me.Fluo1.Size = New System.Drawing.Size(50, 23)
        Me.Fluo1.TabIndex = 61
        Me.Fluo1.Text = "Shard"
        Me.Fluo1.UseVisualStyleBackColor = True
        '
        'Fluolabel
        '
        Me.Fluolabel.AutoSize = True
        Me.Fluolabel.BackColor = System.Drawing.Color.IndianRed
        Me.Fluolabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fluolabel.Location = New System.Drawing.Point(426, 144)
        Me.Fluolabel.Name = "Fluolabel"
        Me.Fluolabel.Padding = New System.Windows.Forms.Padding(15, 0, 15, 0)
        Me.Fluolabel.Size = New System.Drawing.Size(106, 25)
        Me.Fluolabel.TabIndex = 60
        Me.Fluolabel.Text = "Fluorite"
        '
        'Garnettext
        '
        Me.Garnettext.AutoSize = True
        Me.Garnettext.Location = New System.Drawing.Point(561, 227)
        Me.Garnettext.Name = "Garnettext"
        Me.Garnettext.Size = New System.Drawing.Size(124, 39)
        Me.Garnettext.TabIndex = 59
        Me.Garnettext.Text = "Cast a DOMINATE spell " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on a creature before " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "end of next turn (DC 15)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Garnettext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Garnet4
        '
        Me.Garnet4.Location = New System.Drawing.Point(622, 201)
        Me.Garnet4.Name = "Garnet4"
        Me.Garnet4.Size = New System.Drawing.Size(50, 23)
        Me.Garnet4.TabIndex = 58
        Me.Garnet4.Text = "Rock"
        Me.Garnet4.UseVisualStyleBackColor = True
        '
        'Garnet3
        '
        Me.Garnet3.Location = New System.Drawing.Point(566, 201)
        Me.Garnet3.Name = "Garnet3"
        Me.Garnet3.Size = New System.Drawing.Size(50, 23)
        Me.Garnet3.TabIndex = 57
        Me.Garnet3.Text = "Stone"
        Me.Garnet3.UseVisualStyleBackColor = True
        '
        'Garnet2
        '
        Me.Garnet2.Location = New System.Drawing.Point(622, 172)
        Me.Garnet2.Name = "Garnet2"
        Me.Garnet2.Size = New System.Drawing.Size(50, 23)
        Me.Garnet2.TabIndex = 56
        Me.Garnet2.Text = "Pebble"
        Me.Garnet2.UseVisualStyleBackColor = True
        '
        'Garnet1
        '
        Me.Garnet1.Location = New System.Drawing.Point(566, 172)
        Me.Garnet1.Name = "Garnet1"
        Me.Garnet1.Size = New System.Drawing.Size(50, 23)
        Me.Garnet1.TabIndex = 55
        Me.Garnet1.Text = "Shard"
        Me.Garnet1.UseVisualStyleBackColor = True
        '
        'Garnetlabel
        '
        Me.Garnetlabel.AutoSize = True
        Me.Garnetlabel.BackColor = System.Drawing.Color.DarkRed
        Me.Garnetlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Garnetlabel.ForeColor = System.Drawing.Color.Gainsboro
        Me.Garnetlabel.Location = New System.Drawing.Point(566, 144)
        Me.Garnetlabel.Name = "Garnetlabel"
        Me.Garnetlabel.Padding = New System.Windows.Forms.Padding(18, 0, 17, 0)
        Me.Garnetlabel.Size = New System.Drawing.Size(106, 25)
        Me.Garnetlabel.TabIndex = 54
        Me.Garnetlabel.Text = "Garnet"
        '
        'Emeraldtext
        '
        Me.Emeraldtext.AutoSize = True
        Me.Emeraldtext.Location = New System.Drawing.Point(274, 227)
        Me.Emeraldtext.Name = "Emeraldtext"
        Me.Emeraldtext.Size = New System.Drawing.Size(126, 52)
        Me.Emeraldtext.TabIndex = 53
        Me.Emeraldtext.Text = "Sends user back in time," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "resets HP, conditions," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "spell slots, class resource" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Emeraldtext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Emerald4
        '
        Me.Emerald4.Location = New System.Drawing.Point(341, 201)
        Me.Emerald4.Name = "Emerald4"
        Me.Emerald4.Size = New System.Drawing.Size(50, 23)
        Me.Emerald4.TabIndex = 52
        Me.Emerald4.Text = "Rock"
        Me.Emerald4.UseVisualStyleBackColor = True
        '
        'Emerald3
        '
        Me.Emerald3.Location = New System.Drawing.Point(285, 201)
        Me.Emerald3.Name = "Emerald3"
        Me.Emerald3.Size = New System.Drawing.Size(50, 23)
        Me.Emerald3.TabIndex = 51
        Me.Emerald3.Text = "Stone"
        Me.Emerald3.UseVisualStyleBackColor = True
        '
        'Emerald2
        '
        Me.Emerald2.Location = New System.Drawing.Point(341, 172)
        Me.Emerald2.Name = "Emerald2"
        Me.Emerald2.Size = New System.Drawing.Size(50, 23)
        Me.Emerald2.TabIndex = 50
        Me.Emerald2.Text = "Pebble"
        Me.Emerald2.UseVisualStyleBackColor = True
        '
        'Emerald1
        '
        Me.Emerald1.Location = New System.Drawing.Point(285, 172)
        Me.Emerald1.Name = "Emerald1"
        Me.Emerald1.Size = New System.Drawing.Size(50, 23)
        Me.Emerald1.TabIndex = 49
        Me.Emerald1.Text = "Shard"
        Me.Emerald1.UseVisualStyleBackColor = True
        '
        'Emeraldlabel
        '
        Me.Emeraldlabel.AutoSize = True
        Me.Emeraldlabel.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Emeraldlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Emeraldlabel.Location = New System.Drawing.Point(285, 144)
        Me.Emeraldlabel.Name = "Emeraldlabel"
        Me.Emeraldlabel.Padding = New System.Windows.Forms.Padding(11, 0, 11, 0)
        Me.Emeraldlabel.Size = New System.Drawing.Size(106, 25)
        Me.Emeraldlabel.TabIndex = 48
        Me.Emeraldlabel.Text = "Emerald"
        '
        'Diamondtext
        '
        Me.Diamondtext.AutoSize = True
        Me.Diamondtext.Location = New System.Drawing.Point(137, 227)
        Me.Diamondtext.Name = "Diamondtext"
        Me.Diamondtext.Size = New System.Drawing.Size(123, 52)
        Me.Diamondtext.TabIndex = 47
        Me.Diamondtext.Text = "Resistance to all " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "damage for 1 minute, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and choice of immunities" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Diamondtext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Diamond4
        '
        Me.Diamond4.Location = New System.Drawing.Point(203, 201)
        Me.Diamond4.Name = "Diamond4"
        Me.Diamond4.Size = New System.Drawing.Size(50, 23)
        Me.Diamond4.TabIndex = 46
        Me.Diamond4.Text = "Rock"
        Me.Diamond4.UseVisualStyleBackColor = True
        '
        'Diamond3
        '
        Me.Diamond3.Location = New System.Drawing.Point(147, 201)
        Me.Diamond3.Name = "Diamond3"
        Me.Diamond3.Size = New System.Drawing.Size(50, 23)
        Me.Diamond3.TabIndex = 45
        Me.Diamond3.Text = "Stone"
        Me.Diamond3.UseVisualStyleBackColor = True
        '
        'Diamond2
        '
        Me.Diamond2.Location = New System.Drawing.Point(203, 172)
        Me.Diamond2.Name = "Diamond2"
        Me.Diamond2.Size = New System.Drawing.Size(50, 23)
        Me.Diamond2.TabIndex = 44
        Me.Diamond2.Text = "Pebble"
        Me.Diamond2.UseVisualStyleBackColor = True
        '
        'Diamond1
        '
        Me.Diamond1.Location = New System.Drawing.Point(147, 172)
        Me.Diamond1.Name = "Diamond1"
        Me.Diamond1.Size = New System.Drawing.Size(50, 23)
        Me.Diamond1.TabIndex = 43
        Me.Diamond1.Text = "Shard"
        Me.Diamond1.UseVisualStyleBackColor = True
        '
        'Diamondlabel
        '
        Me.Diamondlabel.AutoSize = True
        Me.Diamondlabel.BackColor = System.Drawing.Color.Gainsboro
        Me.Diamondlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Diamondlabel.Location = New System.Drawing.Point(147, 144)
        Me.Diamondlabel.Name = "Diamondlabel"
        Me.Diamondlabel.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Diamondlabel.Size = New System.Drawing.Size(102, 25)
        Me.Diamondlabel.TabIndex = 42
        Me.Diamondlabel.Text = "Diamond"
        '
        'Citrinetext
        '
        Me.Citrinetext.AutoSize = True
        Me.Citrinetext.Location = New System.Drawing.Point(3, 227)
        Me.Citrinetext.Name = "Citrinetext"
        Me.Citrinetext.Size = New System.Drawing.Size(126, 26)
        Me.Citrinetext.TabIndex = 41
        Me.Citrinetext.Text = "Advantange on a d20 roll" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of choice within 1 hour" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Citrinetext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Citrine4
        '
        Me.Citrine4.Location = New System.Drawing.Point(68, 201)
        Me.Citrine4.Name = "Citrine4"
        Me.Citrine4.Size = New System.Drawing.Size(50, 23)
        Me.Citrine4.TabIndex = 40
        Me.Citrine4.Text = "Rock"
        Me.Citrine4.UseVisualStyleBackColor = True
        '
        'Citrine3
        '
        Me.Citrine3.Location = New System.Drawing.Point(12, 201)
        Me.Citrine3.Name = "Citrine3"
        Me.Citrine3.Size = New System.Drawing.Size(50, 23)
        Me.Citrine3.TabIndex = 39
        Me.Citrine3.Text = "Stone"
        Me.Citrine3.UseVisualStyleBackColor = True
        '
        'Citrine2
        '
        Me.Citrine2.Location = New System.Drawing.Point(68, 172)
        Me.Citrine2.Name = "Citrine2"
        Me.Citrine2.Size = New System.Drawing.Size(50, 23)
        Me.Citrine2.TabIndex = 38
        Me.Citrine2.Text = "Pebble"
        Me.Citrine2.UseVisualStyleBackColor = True
        '
        'Citrine1
        '
        Me.Citrine1.Location = New System.Drawing.Point(12, 172)
        Me.Citrine1.Name = "Citrine1"
        Me.Citrine1.Size = New System.Drawing.Size(50, 23)
        Me.Citrine1.TabIndex = 37
        Me.Citrine1.Text = "Shard"
        Me.Citrine1.UseVisualStyleBackColor = True
        '
        'Citrinelabel
        '
        Me.Citrinelabel.AutoSize = True
        Me.Citrinelabel.BackColor = System.Drawing.Color.Wheat
        Me.Citrinelabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Citrinelabel.Location = New System.Drawing.Point(12, 144)
        Me.Citrinelabel.Name = "Citrinelabel"
        Me.Citrinelabel.Padding = New System.Windows.Forms.Padding(18, 0, 18, 0)
        Me.Citrinelabel.Size = New System.Drawing.Size(104, 25)
        Me.Citrinelabel.TabIndex = 36
        Me.Citrinelabel.Text = "Citrine"
        '
        'Pearltext
        '
        Me.Pearltext.AutoSize = True
        Me.Pearltext.Location = New System.Drawing.Point(428, 362)
        Me.Pearltext.Name = "Pearltext"
        Me.Pearltext.Size = New System.Drawing.Size(105, 26)
        Me.Pearltext.TabIndex = 95
        Me.Pearltext.Text = "1st Spell within 1 min" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "does MAX damage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Pearltext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pearl4
        '
        Me.Pearl4.Location = New System.Drawing.Point(482, 336)
        Me.Pearl4.Name = "Pearl4"
        Me.Pearl4.Size = New System.Drawing.Size(50, 23)
        Me.Pearl4.TabIndex = 94
        Me.Pearl4.Text = "Rock"
        Me.Pearl4.UseVisualStyleBackColor = True
        '
        'Pearl3
        '
        Me.Pearl3.Location = New System.Drawing.Point(426, 336)
        Me.Pearl3.Name = "Pearl3"
        Me.Pearl3.Size = New System.Drawing.Size(50, 23)
        Me.Pearl3.TabIndex = 93
        Me.Pearl3.Text = "Stone"
        Me.Pearl3.UseVisualStyleBackColor = True
        '
        'Pearl2
        '
        Me.Pearl2.Location = New System.Drawing.Point(482, 307)
        Me.Pearl2.Name = "Pearl2"
        Me.Pearl2.Size = New System.Drawing.Size(50, 23)
        Me.Pearl2.TabIndex = 92
        Me.Pearl2.Text = "Pebble"
        Me.Pearl2.UseVisualStyleBackColor = True
        '
        'Pearl1
        '
        Me.Pearl1.Location = New System.Drawing.Point(426, 307)
        Me.Pearl1.Name = "Pearl1"
        Me.Pearl1.Size = New System.Drawing.Size(50, 23)
        Me.Pearl1.TabIndex = 91
        Me.Pearl1.Text = "Shard"
        Me.Pearl1.UseVisualStyleBackColor = True
        '
        'Pearllabel
        '
        Me.Pearllabel.AutoSize = True
        Me.Pearllabel.BackColor = System.Drawing.Color.MistyRose
        Me.Pearllabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pearllabel.Location = New System.Drawing.Point(426, 279)
        Me.Pearllabel.Name = "Pearllabel"
        Me.Pearllabel.Padding = New System.Windows.Forms.Padding(24, 0, 24, 0)
        Me.Pearllabel.Size = New System.Drawing.Size(105, 25)
        Me.Pearllabel.TabIndex = 90
        Me.Pearllabel.Text = "Pearl"
        '
        'Peridottext
        '
        Me.Peridottext.AutoSize = True
        Me.Peridottext.Location = New System.Drawing.Point(569, 362)
        Me.Peridottext.Name = "Peridottext"
        Me.Peridottext.Size = New System.Drawing.Size(93, 13)
        Me.Peridottext.TabIndex = 89
        Me.Peridottext.Text = "AC Increase 1 min" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Peridottext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Peridot4
        '
        Me.Peridot4.Location = New System.Drawing.Point(622, 336)
        Me.Peridot4.Name = "Peridot4"
        Me.Peridot4.Size = New System.Drawing.Size(50, 23)
        Me.Peridot4.TabIndex = 88
        Me.Peridot4.Text = "Rock"
        Me.Peridot4.UseVisualStyleBackColor = True
        '
        'Peridot3
        '
        Me.Peridot3.Location = New System.Drawing.Point(566, 336)
        Me.Peridot3.Name = "Peridot3"
        Me.Peridot3.Size = New System.Drawing.Size(50, 23)
        Me.Peridot3.TabIndex = 87
        Me.Peridot3.Text = "Stone"
        Me.Peridot3.UseVisualStyleBackColor = True
        '
        'Peridot2
        '
        Me.Peridot2.Location = New System.Drawing.Point(622, 307)
        Me.Peridot2.Name = "Peridot2"
        Me.Peridot2.Size = New System.Drawing.Size(50, 23)
        Me.Peridot2.TabIndex = 86
        Me.Peridot2.Text = "Pebble"
        Me.Peridot2.UseVisualStyleBackColor = True
        '
        'Peridot1
        '
        Me.Peridot1.Location = New System.Drawing.Point(566, 307)
        Me.Peridot1.Name = "Peridot1"
        Me.Peridot1.Size = New System.Drawing.Size(50, 23)
        Me.Peridot1.TabIndex = 85
        Me.Peridot1.Text = "Shard"
        Me.Peridot1.UseVisualStyleBackColor = True
        '
        'Peridotlabel
        '
        Me.Peridotlabel.AutoSize = True
        Me.Peridotlabel.BackColor = System.Drawing.Color.YellowGreen
        Me.Peridotlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Peridotlabel.ForeColor = System.Drawing.Color.Black
        Me.Peridotlabel.Location = New System.Drawing.Point(566, 279)
        Me.Peridotlabel.Name = "Peridotlabel"
        Me.Peridotlabel.Padding = New System.Windows.Forms.Padding(17, 0, 16, 0)
        Me.Peridotlabel.Size = New System.Drawing.Size(106, 25)
        Me.Peridotlabel.TabIndex = 84
        Me.Peridotlabel.Text = "Peridot"
        '
        'Opaltext
        '
        Me.Opaltext.AutoSize = True
        Me.Opaltext.Location = New System.Drawing.Point(263, 362)
        Me.Opaltext.Name = "Opaltext"
        Me.Opaltext.Size = New System.Drawing.Size(146, 39)
        Me.Opaltext.TabIndex = 83
        Me.Opaltext.Text = "Increase weapon attack and " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "damage rolls for 1 Hour" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Opaltext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Opal4
        '
        Me.Opal4.Location = New System.Drawing.Point(341, 336)
        Me.Opal4.Name = "Opal4"
        Me.Opal4.Size = New System.Drawing.Size(50, 23)
        Me.Opal4.TabIndex = 82
        Me.Opal4.Text = "Rock"
        Me.Opal4.UseVisualStyleBackColor = True
        '
        'Opal3
        '
        Me.Opal3.Location = New System.Drawing.Point(285, 336)
        Me.Opal3.Name = "Opal3"
        Me.Opal3.Size = New System.Drawing.Size(50, 23)
        Me.Opal3.TabIndex = 81
        Me.Opal3.Text = "Stone"
        Me.Opal3.UseVisualStyleBackColor = True
        '
        'Opal2
        '
        Me.Opal2.Location = New System.Drawing.Point(341, 307)
        Me.Opal2.Name = "Opal2"
        Me.Opal2.Size = New System.Drawing.Size(50, 23)
        Me.Opal2.TabIndex = 80
        Me.Opal2.Text = "Pebble"
        Me.Opal2.UseVisualStyleBackColor = True
        '
        'Opal1
        '
        Me.Opal1.Location = New System.Drawing.Point(285, 307)
        Me.Opal1.Name = "Opal1"
        Me.Opal1.Size = New System.Drawing.Size(50, 23)
        Me.Opal1.TabIndex = 79
        Me.Opal1.Text = "Shard"
        Me.Opal1.UseVisualStyleBackColor = True
        '
        'Opallabel
        '
        Me.Opallabel.AutoSize = True
        Me.Opallabel.BackColor = System.Drawing.Color.CadetBlue
        Me.Opallabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opallabel.Location = New System.Drawing.Point(285, 279)
        Me.Opallabel.Name = "Opallabel"
        Me.Opallabel.Padding = New System.Windows.Forms.Padding(26, 0, 26, 0)
        Me.Opallabel.Size = New System.Drawing.Size(106, 25)
        Me.Opallabel.TabIndex = 78
        Me.Opallabel.Text = "Opal"
        '
        'Jaspertext
        '
        Me.Jaspertext.AutoSize = True
        Me.Jaspertext.Location = New System.Drawing.Point(149, 362)
        Me.Jaspertext.Name = "Jaspertext"
        Me.Jaspertext.Size = New System.Drawing.Size(102, 39)
        Me.Jaspertext.TabIndex = 77
        Me.Jaspertext.Text = "STR score and Max" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Increase by 1 Hour" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Jaspertext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Jasper4
        '
        Me.Jasper4.Location = New System.Drawing.Point(203, 336)
        Me.Jasper4.Name = "Jasper4"
        Me.Jasper4.Size = New System.Drawing.Size(50, 23)
        Me.Jasper4.TabIndex = 76
        Me.Jasper4.Text = "Rock"
        Me.Jasper4.UseVisualStyleBackColor = True
        '
        'Jasper3
        '
        Me.Jasper3.Location = New System.Drawing.Point(147, 336)
        Me.Jasper3.Name = "Jasper3"
        Me.Jasper3.Size = New System.Drawing.Size(50, 23)
        Me.Jasper3.TabIndex = 75
        Me.Jasper3.Text = "Stone"
        Me.Jasper3.UseVisualStyleBackColor = True
        '
        'Jasper2
        '
        Me.Jasper2.Location = New System.Drawing.Point(203, 307)
        Me.Jasper2.Name = "Jasper2"
        Me.Jasper2.Size = New System.Drawing.Size(50, 23)
        Me.Jasper2.TabIndex = 74
        Me.Jasper2.Text = "Pebble"
        Me.Jasper2.UseVisualStyleBackColor = True
        '
        'Jasper1
        '
        Me.Jasper1.Location = New System.Drawing.Point(147, 307)
        Me.Jasper1.Name = "Jasper1"
        Me.Jasper1.Size = New System.Drawing.Size(50, 23)
        Me.Jasper1.TabIndex = 73
        Me.Jasper1.Text = "Shard"
        Me.Jasper1.UseVisualStyleBackColor = True
        '
        'Jasperlabel
        '
        Me.Jasperlabel.AutoSize = True
        Me.Jasperlabel.BackColor = System.Drawing.Color.Tomato
        Me.Jasperlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jasperlabel.Location = New System.Drawing.Point(147, 279)
        Me.Jasperlabel.Name = "Jasperlabel"
        Me.Jasperlabel.Padding = New System.Windows.Forms.Padding(17, 0, 17, 0)
        Me.Jasperlabel.Size = New System.Drawing.Size(106, 25)
        Me.Jasperlabel.TabIndex = 72
        Me.Jasperlabel.Text = "Jasper"
        '
        'Jadetext
        '
        Me.Jadetext.AutoSize = True
        Me.Jadetext.Location = New System.Drawing.Point(9, 362)
        Me.Jadetext.Name = "Jadetext"
        Me.Jadetext.Size = New System.Drawing.Size(117, 26)
        Me.Jadetext.TabIndex = 71
        Me.Jadetext.Text = "Effects of HASTE for " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 min No concentration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Jadetext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Jade4
        '
        Me.Jade4.Location = New System.Drawing.Point(68, 336)
        Me.Jade4.Name = "Jade4"
        Me.Jade4.Size = New System.Drawing.Size(50, 23)
        Me.Jade4.TabIndex = 70
        Me.Jade4.Text = "Rock"
        Me.Jade4.UseVisualStyleBackColor = True
        '
        'Jade3
        '
        Me.Jade3.Location = New System.Drawing.Point(12, 336)
        Me.Jade3.Name = "Jade3"
        Me.Jade3.Size = New System.Drawing.Size(50, 23)
        Me.Jade3.TabIndex = 69
        Me.Jade3.Text = "Stone"
        Me.Jade3.UseVisualStyleBackColor = True
        '
        'Jade2
        '
        Me.Jade2.Location = New System.Drawing.Point(68, 307)
        Me.Jade2.Name = "Jade2"
        Me.Jade2.Size = New System.Drawing.Size(50, 23)
        Me.Jade2.TabIndex = 68
        Me.Jade2.Text = "Pebble"
        Me.Jade2.UseVisualStyleBackColor = True
        '
        'Jade1
        '
        Me.Jade1.Location = New System.Drawing.Point(12, 307)
        Me.Jade1.Name = "Jade1"
        Me.Jade1.Size = New System.Drawing.Size(50, 23)
        Me.Jade1.TabIndex = 67
        Me.Jade1.Text = "Shard"
        Me.Jade1.UseVisualStyleBackColor = True
        '
        'Jadelabel
        '
        Me.Jadelabel.AutoSize = True
        Me.Jadelabel.BackColor = System.Drawing.Color.ForestGreen
        Me.Jadelabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jadelabel.Location = New System.Drawing.Point(12, 279)
        Me.Jadelabel.Name = "Jadelabel"
        Me.Jadelabel.Padding = New System.Windows.Forms.Padding(25, 0, 25, 0)
        Me.Jadelabel.Size = New System.Drawing.Size(106, 25)
        Me.Jadelabel.TabIndex = 66
        Me.Jadelabel.Text = "Jade"
        '
        'Stats
        '
        Me.Stats.Location = New System.Drawing.Point(610, 548)
        Me.Stats.Name = "Stats"
        Me.Stats.Size = New System.Drawing.Size(75, 43)
        Me.Stats.TabIndex = 96
        Me.Stats.Text = "Stat Change"
        Me.Stats.UseVisualStyleBackColor = True
        '
        'Resetfilt
        '
        Me.Resetfilt.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Resetfilt.Location = New System.Drawing.Point(610, 595)
        Me.Resetfilt.Name = "Resetfilt"
        Me.Resetfilt.Size = New System.Drawing.Size(75, 44)
        Me.Resetfilt.TabIndex = 97
        Me.Resetfilt.Text = "Reset"
        Me.Resetfilt.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(593, 532)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 98
        Me.Label6.Text = "Filters"
        '
        'Physical
        '
        Me.Physical.Location = New System.Drawing.Point(529, 548)
        Me.Physical.Name = "Physical"
        Me.Physical.Size = New System.Drawing.Size(75, 43)
        Me.Physical.TabIndex = 99
        Me.Physical.Text = "Physical Buffs"
        Me.Physical.UseVisualStyleBackColor = True
        '
        'Spineltext
        '
        Me.Spineltext.AutoSize = True
        Me.Spineltext.Location = New System.Drawing.Point(418, 484)
        Me.Spineltext.Name = "Spineltext"
        Me.Spineltext.Size = New System.Drawing.Size(123, 26)
        Me.Spineltext.TabIndex = 129
        Me.Spineltext.Text = "Gain temp HP for 1 Hour" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and effects of BLESS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Spineltext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Spinel4
        '
        Me.Spinel4.Location = New System.Drawing.Point(482, 458)
        Me.Spinel4.Name = "Spinel4"
        Me.Spinel4.Size = New System.Drawing.Size(50, 23)
        Me.Spinel4.TabIndex = 128
        Me.Spinel4.Text = "Rock"
        Me.Spinel4.UseVisualStyleBackColor = True
        '
        'Spinel3
        '
        Me.Spinel3.Location = New System.Drawing.Point(426, 458)
        Me.Spinel3.Name = "Spinel3"
        Me.Spinel3.Size = New System.Drawing.Size(50, 23)
        Me.Spinel3.TabIndex = 127
        Me.Spinel3.Text = "Stone"
        Me.Spinel3.UseVisualStyleBackColor = True
        '
        'Spinel2
        '
        Me.Spinel2.Location = New System.Drawing.Point(482, 429)
        Me.Spinel2.Name = "Spinel2"
        Me.Spinel2.Size = New System.Drawing.Size(50, 23)
        Me.Spinel2.TabIndex = 126
        Me.Spinel2.Text = "Pebble"
        Me.Spinel2.UseVisualStyleBackColor = True
        '
        'Spinel1
        '
        Me.Spinel1.Location = New System.Drawing.Point(426, 429)
        Me.Spinel1.Name = "Spinel1"
        Me.Spinel1.Size = New System.Drawing.Size(50, 23)
        Me.Spinel1.TabIndex = 125
        Me.Spinel1.Text = "Shard"
        Me.Spinel1.UseVisualStyleBackColor = True
        '
        'Spinellabel
        '
        Me.Spinellabel.AutoSize = True
        Me.Spinellabel.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Spinellabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spinellabel.Location = New System.Drawing.Point(426, 401)
        Me.Spinellabel.Name = "Spinellabel"
        Me.Spinellabel.Padding = New System.Windows.Forms.Padding(19, 0, 19, 0)
        Me.Spinellabel.Size = New System.Drawing.Size(105, 25)
        Me.Spinellabel.TabIndex = 124
        Me.Spinellabel.Text = "Spinel"
        '
        'Tanzanitetext
        '
        Me.Tanzanitetext.AutoSize = True
        Me.Tanzanitetext.Location = New System.Drawing.Point(564, 484)
        Me.Tanzanitetext.Name = "Tanzanitetext"
        Me.Tanzanitetext.Size = New System.Drawing.Size(108, 26)
        Me.Tanzanitetext.TabIndex = 123
        Me.Tanzanitetext.Text = "Gain the effects of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ENLARGE for 1 Hour" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Tanzanitetext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tanzanite4
        '
        Me.Tanzanite4.Location = New System.Drawing.Point(622, 458)
        Me.Tanzanite4.Name = "Tanzanite4"
        Me.Tanzanite4.Size = New System.Drawing.Size(50, 23)
        Me.Tanzanite4.TabIndex = 122
        Me.Tanzanite4.Text = "Rock"
        Me.Tanzanite4.UseVisualStyleBackColor = True
        '
        'Tanzanite3
        '
        Me.Tanzanite3.Location = New System.Drawing.Point(566, 458)
        Me.Tanzanite3.Name = "Tanzanite3"
        Me.Tanzanite3.Size = New System.Drawing.Size(50, 23)
        Me.Tanzanite3.TabIndex = 121
        Me.Tanzanite3.Text = "Stone"
        Me.Tanzanite3.UseVisualStyleBackColor = True
        '
        'Tanzanite2
        '
        Me.Tanzanite2.Location = New System.Drawing.Point(622, 429)
        Me.Tanzanite2.Name = "Tanzanite2"
        Me.Tanzanite2.Size = New System.Drawing.Size(50, 23)
        Me.Tanzanite2.TabIndex = 120
        Me.Tanzanite2.Text = "Pebble"
        Me.Tanzanite2.UseVisualStyleBackColor = True
        '
        'Tanzanite1
        '
        Me.Tanzanite1.Location = New System.Drawing.Point(566, 429)
        Me.Tanzanite1.Name = "Tanzanite1"
        Me.Tanzanite1.Size = New System.Drawing.Size(50, 23)
        Me.Tanzanite1.TabIndex = 119
        Me.Tanzanite1.Text = "Shard"
        Me.Tanzanite1.UseVisualStyleBackColor = True
        '
        'Tanzanitelabel
        '
        Me.Tanzanitelabel.AutoSize = True
        Me.Tanzanitelabel.BackColor = System.Drawing.Color.MidnightBlue
        Me.Tanzanitelabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tanzanitelabel.ForeColor = System.Drawing.Color.Gainsboro
        Me.Tanzanitelabel.Location = New System.Drawing.Point(566, 401)
        Me.Tanzanitelabel.Name = "Tanzanitelabel"
        Me.Tanzanitelabel.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Tanzanitelabel.Size = New System.Drawing.Size(105, 25)
        Me.Tanzanitelabel.TabIndex = 118
        Me.Tanzanitelabel.Text = "Tanzanite"
        '
        'Sapphiretext
        '
        Me.Sapphiretext.AutoSize = True
        Me.Sapphiretext.Location = New System.Drawing.Point(297, 484)
        Me.Sapphiretext.Name = "Sapphiretext"
        Me.Sapphiretext.Size = New System.Drawing.Size(84, 39)
        Me.Sapphiretext.TabIndex = 117
        Me.Sapphiretext.Text = "Instant Spell slot" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "recovery" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Sapphiretext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Sapphire4
        '
        Me.Sapphire4.Location = New System.Drawing.Point(341, 458)
        Me.Sapphire4.Name = "Sapphire4"
        Me.Sapphire4.Size = New System.Drawing.Size(50, 23)
        Me.Sapphire4.TabIndex = 116
        Me.Sapphire4.Text = "Rock"
        Me.Sapphire4.UseVisualStyleBackColor = True
        '
        'Sapphire3
        '
        Me.Sapphire3.Location = New System.Drawing.Point(285, 458)
        Me.Sapphire3.Name = "Sapphire3"
        Me.Sapphire3.Size = New System.Drawing.Size(50, 23)
        Me.Sapphire3.TabIndex = 115
        Me.Sapphire3.Text = "Stone"
        Me.Sapphire3.UseVisualStyleBackColor = True
        '
        'Sapphire2
        '
        Me.Sapphire2.Location = New System.Drawing.Point(341, 429)
        Me.Sapphire2.Name = "Sapphire2"
        Me.Sapphire2.Size = New System.Drawing.Size(50, 23)
        Me.Sapphire2.TabIndex = 114
        Me.Sapphire2.Text = "Pebble"
        Me.Sapphire2.UseVisualStyleBackColor = True
        '
        'Sapphire1
        '
        Me.Sapphire1.Location = New System.Drawing.Point(285, 429)
        Me.Sapphire1.Name = "Sapphire1"
        Me.Sapphire1.Size = New System.Drawing.Size(50, 23)
        Me.Sapphire1.TabIndex = 113
        Me.Sapphire1.Text = "Shard"
        Me.Sapphire1.UseVisualStyleBackColor = True
        '
        'Sapphirelabel
        '
        Me.Sapphirelabel.AutoSize = True
        Me.Sapphirelabel.BackColor = System.Drawing.Color.DodgerBlue
        Me.Sapphirelabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sapphirelabel.Location = New System.Drawing.Point(285, 401)
        Me.Sapphirelabel.Name = "Sapphirelabel"
        Me.Sapphirelabel.Padding = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Sapphirelabel.Size = New System.Drawing.Size(105, 25)
        Me.Sapphirelabel.TabIndex = 112
        Me.Sapphirelabel.Text = "Sapphire"
        '
        'Rubytext
        '
        Me.Rubytext.AutoSize = True
        Me.Rubytext.Location = New System.Drawing.Point(160, 484)
        Me.Rubytext.Name = "Rubytext"
        Me.Rubytext.Size = New System.Drawing.Size(78, 26)
        Me.Rubytext.TabIndex = 111
        Me.Rubytext.Text = "Instant Healing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Rubytext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ruby4
        '
        Me.Ruby4.Location = New System.Drawing.Point(203, 458)
        Me.Ruby4.Name = "Ruby4"
        Me.Ruby4.Size = New System.Drawing.Size(50, 23)
        Me.Ruby4.TabIndex = 110
        Me.Ruby4.Text = "Rock"
        Me.Ruby4.UseVisualStyleBackColor = True
        '
        'Ruby3
        '
        Me.Ruby3.Location = New System.Drawing.Point(147, 458)
        Me.Ruby3.Name = "Ruby3"
        Me.Ruby3.Size = New System.Drawing.Size(50, 23)
        Me.Ruby3.TabIndex = 109
        Me.Ruby3.Text = "Stone"
        Me.Ruby3.UseVisualStyleBackColor = True
        '
        'Ruby2
        '
        Me.Ruby2.Location = New System.Drawing.Point(203, 429)
        Me.Ruby2.Name = "Ruby2"
        Me.Ruby2.Size = New System.Drawing.Size(50, 23)
        Me.Ruby2.TabIndex = 108
        Me.Ruby2.Text = "Pebble"
        Me.Ruby2.UseVisualStyleBackColor = True
        '
        'Ruby1
        '
        Me.Ruby1.Location = New System.Drawing.Point(147, 429)
        Me.Ruby1.Name = "Ruby1"
        Me.Ruby1.Size = New System.Drawing.Size(50, 23)
        Me.Ruby1.TabIndex = 107
        Me.Ruby1.Text = "Shard"
        Me.Ruby1.UseVisualStyleBackColor = True
        '
        'Rubylabel
        '
        Me.Rubylabel.AutoSize = True
        Me.Rubylabel.BackColor = System.Drawing.Color.DarkRed
        Me.Rubylabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rubylabel.ForeColor = System.Drawing.Color.Gainsboro
        Me.Rubylabel.Location = New System.Drawing.Point(147, 401)
        Me.Rubylabel.Name = "Rubylabel"
        Me.Rubylabel.Padding = New System.Windows.Forms.Padding(24, 0, 24, 0)
        Me.Rubylabel.Size = New System.Drawing.Size(105, 25)
        Me.Rubylabel.TabIndex = 106
        Me.Rubylabel.Text = "Ruby"
        '
        'Rhodonitetext
        '
        Me.Rhodonitetext.AutoSize = True
        Me.Rhodonitetext.Location = New System.Drawing.Point(15, 484)
        Me.Rhodonitetext.Name = "Rhodonitetext"
        Me.Rhodonitetext.Size = New System.Drawing.Size(102, 26)
        Me.Rhodonitetext.TabIndex = 105
        Me.Rhodonitetext.Text = "CHA score and Max" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Increase by 1 Hour" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Rhodonitetext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rhodonite4
        '
        Me.Rhodonite4.Location = New System.Drawing.Point(68, 458)
        Me.Rhodonite4.Name = "Rhodonite4"
        Me.Rhodonite4.Size = New System.Drawing.Size(50, 23)
        Me.Rhodonite4.TabIndex = 104
        Me.Rhodonite4.Text = "Rock"
        Me.Rhodonite4.UseVisualStyleBackColor = True
        '
        'Rhodonite3
        '
        Me.Rhodonite3.Location = New System.Drawing.Point(12, 458)
        Me.Rhodonite3.Name = "Rhodonite3"
        Me.Rhodonite3.Size = New System.Drawing.Size(50, 23)
        Me.Rhodonite3.TabIndex = 103
        Me.Rhodonite3.Text = "Stone"
        Me.Rhodonite3.UseVisualStyleBackColor = True
        '
        'Rhodonite2
        '
        Me.Rhodonite2.Location = New System.Drawing.Point(68, 429)
        Me.Rhodonite2.Name = "Rhodonite2"
        Me.Rhodonite2.Size = New System.Drawing.Size(50, 23)
        Me.Rhodonite2.TabIndex = 102
        Me.Rhodonite2.Text = "Pebble"
        Me.Rhodonite2.UseVisualStyleBackColor = True
        '
        'Rhodonite1
        '
        Me.Rhodonite1.Location = New System.Drawing.Point(12, 429)
        Me.Rhodonite1.Name = "Rhodonite1"
        Me.Rhodonite1.Size = New System.Drawing.Size(50, 23)
        Me.Rhodonite1.TabIndex = 101
        Me.Rhodonite1.Text = "Shard"
        Me.Rhodonite1.UseVisualStyleBackColor = True
        '
        'Rhodonitelabel
        '
        Me.Rhodonitelabel.AutoSize = True
        Me.Rhodonitelabel.BackColor = System.Drawing.Color.LightCoral
        Me.Rhodonitelabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rhodonitelabel.Location = New System.Drawing.Point(12, 401)
        Me.Rhodonitelabel.Name = "Rhodonitelabel"
        Me.Rhodonitelabel.Padding = New System.Windows.Forms.Padding(2, 0, 3, 0)
        Me.Rhodonitelabel.Size = New System.Drawing.Size(105, 25)
        Me.Rhodonitelabel.TabIndex = 100
        Me.Rhodonitelabel.Text = "Rhodonite"
        '
        'Tourmalinetext
        '
        Me.Tourmalinetext.AutoSize = True
        Me.Tourmalinetext.Location = New System.Drawing.Point(5, 612)
        Me.Tourmalinetext.Name = "Tourmalinetext"
        Me.Tourmalinetext.Size = New System.Drawing.Size(127, 26)
        Me.Tourmalinetext.TabIndex = 135
        Me.Tourmalinetext.Text = "Become CHARMED by " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the next creature you see" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Tourmalinetext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tourmaline4
        '
        Me.Tourmaline4.Location = New System.Drawing.Point(68, 587)
        Me.Tourmaline4.Name = "Tourmaline4"
        Me.Tourmaline4.Size = New System.Drawing.Size(50, 23)
        Me.Tourmaline4.TabIndex = 134
        Me.Tourmaline4.Text = "Rock"
        Me.Tourmaline4.UseVisualStyleBackColor = True
        '
        'Tourmaline3
        '
        Me.Tourmaline3.Location = New System.Drawing.Point(12, 587)
        Me.Tourmaline3.Name = "Tourmaline3"
        Me.Tourmaline3.Size = New System.Drawing.Size(50, 23)
        Me.Tourmaline3.TabIndex = 133
        Me.Tourmaline3.Text = "Stone"
        Me.Tourmaline3.UseVisualStyleBackColor = True
        '
        'Tourmaline2
        '
        Me.Tourmaline2.Location = New System.Drawing.Point(68, 558)
        Me.Tourmaline2.Name = "Tourmaline2"
        Me.Tourmaline2.Size = New System.Drawing.Size(50, 23)
        Me.Tourmaline2.TabIndex = 132
        Me.Tourmaline2.Text = "Pebble"
        Me.Tourmaline2.UseVisualStyleBackColor = True
        '
        'Tourmaline1
        '
        Me.Tourmaline1.Location = New System.Drawing.Point(12, 558)
        Me.Tourmaline1.Name = "Tourmaline1"
        Me.Tourmaline1.Size = New System.Drawing.Size(50, 23)
        Me.Tourmaline1.TabIndex = 131
        Me.Tourmaline1.Text = "Shard"
        Me.Tourmaline1.UseVisualStyleBackColor = True
        '
        'Tourmalinelabel
        '
        Me.Tourmalinelabel.AutoSize = True
        Me.Tourmalinelabel.BackColor = System.Drawing.Color.Tan
        Me.Tourmalinelabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tourmalinelabel.Location = New System.Drawing.Point(12, 530)
        Me.Tourmalinelabel.Name = "Tourmalinelabel"
        Me.Tourmalinelabel.Size = New System.Drawing.Size(110, 25)
        Me.Tourmalinelabel.TabIndex = 130
        Me.Tourmalinelabel.Text = "Tourmaline"
        '
        'Spellcasting
        '
        Me.Spellcasting.Location = New System.Drawing.Point(529, 596)
        Me.Spellcasting.Name = "Spellcasting"
        Me.Spellcasting.Size = New System.Drawing.Size(75, 43)
        Me.Spellcasting.TabIndex = 136
        Me.Spellcasting.Text = "Spellcasting Buffs"
        Me.Spellcasting.UseVisualStyleBackColor = True
        '
        'Sort
        '
        Me.Sort.Location = New System.Drawing.Point(767, 331)
        Me.Sort.Name = "Sort"
        Me.Sort.Size = New System.Drawing.Size(60, 23)
        Me.Sort.TabIndex = 137
        Me.Sort.Text = "Sort A-Z"
        Me.Sort.UseVisualStyleBackColor = True
        '
        'Sortlow
        '
        Me.Sortlow.Location = New System.Drawing.Point(701, 331)
        Me.Sortlow.Name = "Sortlow"
        Me.Sortlow.Size = New System.Drawing.Size(60, 23)
        Me.Sortlow.TabIndex = 138
        Me.Sortlow.Text = "Sort L-H"
        Me.Sortlow.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Location = New System.Drawing.Point(160, 523)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(2)
        Me.Label1.Size = New System.Drawing.Size(346, 147)
        Me.Label1.TabIndex = 139
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1031, 650)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Sortlow)
        Me.Controls.Add(Me.Sort)
        Me.Controls.Add(Me.Spellcasting)
        Me.Controls.Add(Me.Tourmalinetext)
        Me.Controls.Add(Me.Tourmaline4)
        Me.Controls.Add(Me.Tourmaline3)
        Me.Controls.Add(Me.Tourmaline2)
        Me.Controls.Add(Me.Tourmaline1)
        Me.Controls.Add(Me.Tourmalinelabel)
        Me.Controls.Add(Me.Spineltext)
        Me.Controls.Add(Me.Spinel4)
        Me.Controls.Add(Me.Spinel3)
        Me.Controls.Add(Me.Spinel2)
        Me.Controls.Add(Me.Spinel1)
        Me.Controls.Add(Me.Spinellabel)
        Me.Controls.Add(Me.Tanzanitetext)
        Me.Controls.Add(Me.Tanzanite4)
        Me.Controls.Add(Me.Tanzanite3)
        Me.Controls.Add(Me.Tanzanite2)
        Me.Controls.Add(Me.Tanzanite1)
        Me.Controls.Add(Me.Tanzanitelabel)
        Me.Controls.Add(Me.Sapphiretext)
        Me.Controls.Add(Me.Sapphire4)
        Me.Controls.Add(Me.Sapphire3)
        Me.Controls.Add(Me.Sapphire2)
        Me.Controls.Add(Me.Sapphire1)
        Me.Controls.Add(Me.Sapphirelabel)
        Me.Controls.Add(Me.Rubytext)
        Me.Controls.Add(Me.Ruby4)
        Me.Controls.Add(Me.Ruby3)
        Me.Controls.Add(Me.Ruby2)
        Me.Controls.Add(Me.Ruby1)
        Me.Controls.Add(Me.Rubylabel)
        Me.Controls.Add(Me.Rhodonitetext)
        Me.Controls.Add(Me.Rhodonite4)
        Me.Controls.Add(Me.Rhodonite3)
        Me.Controls.Add(Me.Rhodonite2)
        Me.Controls.Add(Me.Rhodonite1)
        Me.Controls.Add(Me.Rhodonitelabel)
        Me.Controls.Add(Me.Physical)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Resetfilt)
        Me.Controls.Add(Me.Stats)
        Me.Controls.Add(Me.Pearltext)
        Me.Controls.Add(Me.Pearl4)
        Me.Controls.Add(Me.Pearl3)
        Me.Controls.Add(Me.Pearl2)
        Me.Controls.Add(Me.Pearl1)
        Me.Controls.Add(Me.Pearllabel)
        Me.Controls.Add(Me.Peridottext)
        Me.Controls.Add(Me.Peridot4)
        Me.Controls.Add(Me.Peridot3)
        Me.Controls.Add(Me.Peridot2)
        Me.Controls.Add(Me.Peridot1)
        Me.Controls.Add(Me.Peridotlabel)
        Me.Controls.Add(Me.Opaltext)
        Me.Controls.Add(Me.Opal4)
        Me.Controls.Add(Me.Opal3)
        Me.Controls.Add(Me.Opal2)
        Me.Controls.Add(Me.Opal1)
        Me.Controls.Add(Me.Opallabel)
        Me.Controls.Add(Me.Jaspertext)
        Me.Controls.Add(Me.Jasper4)
        Me.Controls.Add(Me.Jasper3)
        Me.Controls.Add(Me.Jasper2)
        Me.Controls.Add(Me.Jasper1)
        Me.Controls.Add(Me.Jasperlabel)
        Me.Controls.Add(Me.Jadetext)
        Me.Controls.Add(Me.Jade4)
        Me.Controls.Add(Me.Jade3)
        Me.Controls.Add(Me.Jade2)
        Me.Controls.Add(Me.Jade1)
        Me.Controls.Add(Me.Jadelabel)
        Me.Controls.Add(Me.Fluotext)
        Me.Controls.Add(Me.Fluo4)
        Me.Controls.Add(Me.Fluo3)
        Me.Controls.Add(Me.Fluo2)
        Me.Controls.Add(Me.Fluo1)
        Me.Controls.Add(Me.Fluolabel)
        Me.Controls.Add(Me.Garnettext)
        Me.Controls.Add(Me.Garnet4)
        Me.Controls.Add(Me.Garnet3)
        Me.Controls.Add(Me.Garnet2)
        Me.Controls.Add(Me.Garnet1)
        Me.Controls.Add(Me.Garnetlabel)
        Me.Controls.Add(Me.Emeraldtext)
        Me.Controls.Add(Me.Emerald4)
        Me.Controls.Add(Me.Emerald3)
        Me.Controls.Add(Me.Emerald2)
        Me.Controls.Add(Me.Emerald1)
        Me.Controls.Add(Me.Emeraldlabel)
        Me.Controls.Add(Me.Diamondtext)
        Me.Controls.Add(Me.Diamond4)
        Me.Controls.Add(Me.Diamond3)
        Me.Controls.Add(Me.Diamond2)
        Me.Controls.Add(Me.Diamond1)
        Me.Controls.Add(Me.Diamondlabel)
        Me.Controls.Add(Me.Citrinetext)
        Me.Controls.Add(Me.Citrine4)
        Me.Controls.Add(Me.Citrine3)
        Me.Controls.Add(Me.Citrine2)
        Me.Controls.Add(Me.Citrine1)
        Me.Controls.Add(Me.Citrinelabel)
        Me.Controls.Add(Me.Aventext)
        Me.Controls.Add(Me.Aven4)
        Me.Controls.Add(Me.Aven3)
        Me.Controls.Add(Me.Aven2)
        Me.Controls.Add(Me.Aven1)
        Me.Controls.Add(Me.Avenlabel)
        Me.Controls.Add(Me.Azutext)
        Me.Controls.Add(Me.Azu4)
        Me.Controls.Add(Me.Azu3)
        Me.Controls.Add(Me.Azu2)
        Me.Controls.Add(Me.Azu1)
        Me.Controls.Add(Me.Azulabel)
        Me.Controls.Add(Me.Aquatext)
        Me.Controls.Add(Me.Aqua4)
        Me.Controls.Add(Me.Aqua3)
        Me.Controls.Add(Me.Aqua2)
        Me.Controls.Add(Me.Aqua1)
        Me.Controls.Add(Me.Aqualabel)
        Me.Controls.Add(Me.Ametext)
        Me.Controls.Add(Me.Ame4)
        Me.Controls.Add(Me.Ame3)
        Me.Controls.Add(Me.Ame2)
        Me.Controls.Add(Me.Ame1)
        Me.Controls.Add(Me.Amelabel)
        Me.Controls.Add(Me.Clear)
        Me.Controls.Add(Me.Craft1)
        Me.Controls.Add(Me.Del)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Infobox)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Ambertext)
        Me.Controls.Add(Me.Amber4)
        Me.Controls.Add(Me.Amber3)
        Me.Controls.Add(Me.Amber2)
        Me.Controls.Add(Me.Amber1)
        Me.Controls.Add(Me.Amberlabel)
        Me.Name = "Form1"
        Me.Text = "Gem Potion Recipe"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Amberlabel As System.Windows.Forms.Label
    Friend WithEvents Amber1 As System.Windows.Forms.Button
    Friend WithEvents Amber2 As System.Windows.Forms.Button
    Friend WithEvents Amber4 As System.Windows.Forms.Button
    Friend WithEvents Amber3 As System.Windows.Forms.Button
    Friend WithEvents Ambertext As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Infobox As System.Windows.Forms.RichTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Del As System.Windows.Forms.Button
    Friend WithEvents Craft1 As System.Windows.Forms.Button
    Friend WithEvents Clear As System.Windows.Forms.Button
    Friend WithEvents Geminfo As System.Windows.Forms.ToolTip
    Friend WithEvents Ametext As System.Windows.Forms.Label
    Friend WithEvents Ame4 As System.Windows.Forms.Button
    Friend WithEvents Ame3 As System.Windows.Forms.Button
    Friend WithEvents Ame2 As System.Windows.Forms.Button
    Friend WithEvents Ame1 As System.Windows.Forms.Button
    Friend WithEvents Amelabel As System.Windows.Forms.Label
    Friend WithEvents Aquatext As System.Windows.Forms.Label
    Friend WithEvents Aqua4 As System.Windows.Forms.Button
    Friend WithEvents Aqua3 As System.Windows.Forms.Button
    Friend WithEvents Aqua2 As System.Windows.Forms.Button
    Friend WithEvents Aqua1 As System.Windows.Forms.Button
    Friend WithEvents Aqualabel As System.Windows.Forms.Label
    Friend WithEvents Azutext As System.Windows.Forms.Label
    Friend WithEvents Azu4 As System.Windows.Forms.Button
    Friend WithEvents Azu3 As System.Windows.Forms.Button
    Friend WithEvents Azu2 As System.Windows.Forms.Button
    Friend WithEvents Azu1 As System.Windows.Forms.Button
    Friend WithEvents Azulabel As System.Windows.Forms.Label
    Friend WithEvents Aventext As System.Windows.Forms.Label
    Friend WithEvents Aven4 As System.Windows.Forms.Button
    Friend WithEvents Aven3 As System.Windows.Forms.Button
    Friend WithEvents Aven2 As System.Windows.Forms.Button
    Friend WithEvents Aven1 As System.Windows.Forms.Button
    Friend WithEvents Avenlabel As System.Windows.Forms.Label
    Friend WithEvents Fluotext As System.Windows.Forms.Label
    Friend WithEvents Fluo4 As System.Windows.Forms.Button
    Friend WithEvents Fluo3 As System.Windows.Forms.Button
    Friend WithEvents Fluo2 As System.Windows.Forms.Button
    Friend WithEvents Fluo1 As System.Windows.Forms.Button
    Friend WithEvents Fluolabel As System.Windows.Forms.Label
    Friend WithEvents Garnettext As System.Windows.Forms.Label
    Friend WithEvents Garnet4 As System.Windows.Forms.Button
    Friend WithEvents Garnet3 As System.Windows.Forms.Button
    Friend WithEvents Garnet2 As System.Windows.Forms.Button
    Friend WithEvents Garnet1 As System.Windows.Forms.Button
    Friend WithEvents Garnetlabel As System.Windows.Forms.Label
    Friend WithEvents Emeraldtext As System.Windows.Forms.Label
    Friend WithEvents Emerald4 As System.Windows.Forms.Button
    Friend WithEvents Emerald3 As System.Windows.Forms.Button
    Friend WithEvents Emerald2 As System.Windows.Forms.Button
    Friend WithEvents Emerald1 As System.Windows.Forms.Button
    Friend WithEvents Emeraldlabel As System.Windows.Forms.Label
    Friend WithEvents Diamondtext As System.Windows.Forms.Label
    Friend WithEvents Diamond4 As System.Windows.Forms.Button
    Friend WithEvents Diamond3 As System.Windows.Forms.Button
    Friend WithEvents Diamond2 As System.Windows.Forms.Button
    Friend WithEvents Diamond1 As System.Windows.Forms.Button
    Friend WithEvents Diamondlabel As System.Windows.Forms.Label
    Friend WithEvents Citrinetext As System.Windows.Forms.Label
    Friend WithEvents Citrine4 As System.Windows.Forms.Button
    Friend WithEvents Citrine3 As System.Windows.Forms.Button
    Friend WithEvents Citrine2 As System.Windows.Forms.Button
    Friend WithEvents Citrine1 As System.Windows.Forms.Button
    Friend WithEvents Citrinelabel As System.Windows.Forms.Label
    Friend WithEvents Pearltext As System.Windows.Forms.Label
    Friend WithEvents Pearl4 As System.Windows.Forms.Button
    Friend WithEvents Pearl3 As System.Windows.Forms.Button
    Friend WithEvents Pearl2 As System.Windows.Forms.Button
    Friend WithEvents Pearl1 As System.Windows.Forms.Button
    Friend WithEvents Pearllabel As System.Windows.Forms.Label
    Friend WithEvents Peridottext As System.Windows.Forms.Label
    Friend WithEvents Peridot4 As System.Windows.Forms.Button
    Friend WithEvents Peridot3 As System.Windows.Forms.Button
    Friend WithEvents Peridot2 As System.Windows.Forms.Button
    Friend WithEvents Peridot1 As System.Windows.Forms.Button
    Friend WithEvents Peridotlabel As System.Windows.Forms.Label
    Friend WithEvents Opaltext As System.Windows.Forms.Label
    Friend WithEvents Opal4 As System.Windows.Forms.Button
    Friend WithEvents Opal3 As System.Windows.Forms.Button
    Friend WithEvents Opal2 As System.Windows.Forms.Button
    Friend WithEvents Opal1 As System.Windows.Forms.Button
    Friend WithEvents Opallabel As System.Windows.Forms.Label
    Friend WithEvents Jaspertext As System.Windows.Forms.Label
    Friend WithEvents Jasper4 As System.Windows.Forms.Button
    Friend WithEvents Jasper3 As System.Windows.Forms.Button
    Friend WithEvents Jasper2 As System.Windows.Forms.Button
    Friend WithEvents Jasper1 As System.Windows.Forms.Button
    Friend WithEvents Jasperlabel As System.Windows.Forms.Label
    Friend WithEvents Jadetext As System.Windows.Forms.Label
    Friend WithEvents Jade4 As System.Windows.Forms.Button
    Friend WithEvents Jade3 As System.Windows.Forms.Button
    Friend WithEvents Jade2 As System.Windows.Forms.Button
    Friend WithEvents Jade1 As System.Windows.Forms.Button
    Friend WithEvents Jadelabel As System.Windows.Forms.Label
    Friend WithEvents Stats As System.Windows.Forms.Button
    Friend WithEvents Resetfilt As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Physical As System.Windows.Forms.Button
    Friend WithEvents Spineltext As System.Windows.Forms.Label
    Friend WithEvents Spinel4 As System.Windows.Forms.Button
    Friend WithEvents Spinel3 As System.Windows.Forms.Button
    Friend WithEvents Spinel2 As System.Windows.Forms.Button
    Friend WithEvents Spinel1 As System.Windows.Forms.Button
    Friend WithEvents Spinellabel As System.Windows.Forms.Label
    Friend WithEvents Tanzanitetext As System.Windows.Forms.Label
    Friend WithEvents Tanzanite4 As System.Windows.Forms.Button
    Friend WithEvents Tanzanite3 As System.Windows.Forms.Button
    Friend WithEvents Tanzanite2 As System.Windows.Forms.Button
    Friend WithEvents Tanzanite1 As System.Windows.Forms.Button
    Friend WithEvents Tanzanitelabel As System.Windows.Forms.Label
    Friend WithEvents Sapphiretext As System.Windows.Forms.Label
    Friend WithEvents Sapphire4 As System.Windows.Forms.Button
    Friend WithEvents Sapphire3 As System.Windows.Forms.Button
    Friend WithEvents Sapphire2 As System.Windows.Forms.Button
    Friend WithEvents Sapphire1 As System.Windows.Forms.Button
    Friend WithEvents Sapphirelabel As System.Windows.Forms.Label
    Friend WithEvents Rubytext As System.Windows.Forms.Label
    Friend WithEvents Ruby4 As System.Windows.Forms.Button
    Friend WithEvents Ruby3 As System.Windows.Forms.Button
    Friend WithEvents Ruby2 As System.Windows.Forms.Button
    Friend WithEvents Ruby1 As System.Windows.Forms.Button
    Friend WithEvents Rubylabel As System.Windows.Forms.Label
    Friend WithEvents Rhodonitetext As System.Windows.Forms.Label
    Friend WithEvents Rhodonite4 As System.Windows.Forms.Button
    Friend WithEvents Rhodonite3 As System.Windows.Forms.Button
    Friend WithEvents Rhodonite2 As System.Windows.Forms.Button
    Friend WithEvents Rhodonite1 As System.Windows.Forms.Button
    Friend WithEvents Rhodonitelabel As System.Windows.Forms.Label
    Friend WithEvents Tourmalinetext As System.Windows.Forms.Label
    Friend WithEvents Tourmaline4 As System.Windows.Forms.Button
    Friend WithEvents Tourmaline3 As System.Windows.Forms.Button
    Friend WithEvents Tourmaline2 As System.Windows.Forms.Button
    Friend WithEvents Tourmaline1 As System.Windows.Forms.Button
    Friend WithEvents Tourmalinelabel As System.Windows.Forms.Label
    Friend WithEvents Spellcasting As System.Windows.Forms.Button
    Friend WithEvents Sort As System.Windows.Forms.Button
    Friend WithEvents Sortlow As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
