Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Upper bounds, not lengths, so the array is 22 rows by 5 columns. The click handlers use the
    ''' row as the gem index (0 Amber through 20 Tourmaline) and the column as the size (0 Shard, 1
    ''' Pebble, 2 Stone, 3 Rock). Each cell counts that potion in the list, and zero means it has no
    ''' line there.
    ''' </summary>
    Dim Potion_vals(21, 4) As Integer

    ''' <summary>
    ''' Declaring Sub New replaces the constructor Visual Basic would otherwise supply, so
    ''' InitializeComponent must be called here. Without it the designer's controls, such as
    ''' ListBox1, Geminfo and the gem buttons, are never created before Form1_Load uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Tooltips are display text only. The counts and list lines come from the click handlers, so
    ''' editing an effect here does not change what gets listed.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' One ToolTip component, Geminfo, serves every gem button.
        Geminfo.SetToolTip(Amber1, "+2 WIS")
        ' The digit after each prefix follows the size, 1 Shard through 4 Rock. The click handlers
        ' map that digit to columns 0 to 3, so Amber2 is column 1, Amber-Pebble.
        Geminfo.SetToolTip(Amber2, "+4 WIS")
        Geminfo.SetToolTip(Amber3, "+6 WIS")
        Geminfo.SetToolTip(Amber4, "+8 WIS")

        ' Control names use the short prefix Ame, which Gem_names also uses. The list lines and
        ' Del_Click's chain say Amethyst instead.
        Geminfo.SetToolTip(Ame1, "+2 INT")
        Geminfo.SetToolTip(Ame2, "+4 INT")
        Geminfo.SetToolTip(Ame3, "+6 INT")
        Geminfo.SetToolTip(Ame4, "+8 INT")

        ' Aqua buttons write Aquamarine lines. In the same way, Aven writes Aventurine and Azu
        ' writes Azurite, so control prefix and list name differ for these gems.
        Geminfo.SetToolTip(Aqua1, "-1 Exhaustion")
        Geminfo.SetToolTip(Aqua2, "-2 Exhaustion")
        Geminfo.SetToolTip(Aqua3, "-3 Exhaustion")
        Geminfo.SetToolTip(Aqua4, "-4 Exhaustion")

        Geminfo.SetToolTip(Aven1, "+2 DEX")
        Geminfo.SetToolTip(Aven2, "+4 DEX")
        Geminfo.SetToolTip(Aven3, "+6 DEX")
        Geminfo.SetToolTip(Aven4, "+8 DEX")

        Geminfo.SetToolTip(Azu1, "+2 CON")
        Geminfo.SetToolTip(Azu2, "+4 CON")
        Geminfo.SetToolTip(Azu3, "+6 CON")
        Geminfo.SetToolTip(Azu4, "+8 CON")

        Geminfo.SetToolTip(Citrine1, "1 roll")
        Geminfo.SetToolTip(Citrine2, "2 rolls")
        Geminfo.SetToolTip(Citrine3, "3 rolls")
        Geminfo.SetToolTip(Citrine4, "4 rolls")

        Geminfo.SetToolTip(Diamond1, "0 Immune")
        Geminfo.SetToolTip(Diamond2, "1 Immune")
        Geminfo.SetToolTip(Diamond3, "2 Immune")
        Geminfo.SetToolTip(Diamond4, "3 Immune")
        Geminfo.SetToolTip(Emerald1, "6 sec")
        Geminfo.SetToolTip(Emerald2, "1 min")
        Geminfo.SetToolTip(Emerald3, "1 hour")
        Geminfo.SetToolTip(Emerald4, "24 hour")

        ' Fluo is the control prefix for the Fluorite lines. Gem_Filter needs the prefix and
        ' Del_Click needs the full name, so each must stay as it is.
        Geminfo.SetToolTip(Fluo1, "+2 damage")
        Geminfo.SetToolTip(Fluo2, "+4 damage")
        Geminfo.SetToolTip(Fluo3, "+6 damage")
        Geminfo.SetToolTip(Fluo4, "+8 damage")

        Geminfo.SetToolTip(Garnet1, "Dominate Beast")
        Geminfo.SetToolTip(Garnet2, "Dominate Person")
        Geminfo.SetToolTip(Garnet3, "Dominate Monster")
        Geminfo.SetToolTip(Garnet4, "Dominate Monster, w/ Disadvantage")

        Geminfo.SetToolTip(Jade1, "Normal Haste")
        Geminfo.SetToolTip(Jade2, "2 addition actions")
        Geminfo.SetToolTip(Jade3, "3 addition actions")
        Geminfo.SetToolTip(Jade4, "4 addition actions")

        Geminfo.SetToolTip(Jasper1, "+2 STR")
        Geminfo.SetToolTip(Jasper2, "+4 STR")
        Geminfo.SetToolTip(Jasper3, "+6 STR")
        Geminfo.SetToolTip(Jasper4, "+8 STR")

        Geminfo.SetToolTip(Opal1, "+1 bonus")
        Geminfo.SetToolTip(Opal2, "+2 bonus")
        Geminfo.SetToolTip(Opal3, "+3 bonus")
        Geminfo.SetToolTip(Opal4, "+4 bonus")

        Geminfo.SetToolTip(Pearl1, "Max 2nd level")
        Geminfo.SetToolTip(Pearl2, "Max 4th level")
        Geminfo.SetToolTip(Pearl3, "Max 6th level")
        Geminfo.SetToolTip(Pearl4, "Max 8th level")

        Geminfo.SetToolTip(Peridot1, "+1 AC")
        Geminfo.SetToolTip(Peridot2, "+2 AC")
        Geminfo.SetToolTip(Peridot3, "+3 AC")
        Geminfo.SetToolTip(Peridot4, "+4 AC")

        Geminfo.SetToolTip(Rhodonite1, "+2 CHA")
        Geminfo.SetToolTip(Rhodonite2, "+4 CHA")
        Geminfo.SetToolTip(Rhodonite3, "+6 CHA")
        Geminfo.SetToolTip(Rhodonite4, "+8 CHA")

        ' These strings are only shown. No dice are rolled, and the Ruby list lines carry only
        ' their description, not these values.
        Geminfo.SetToolTip(Ruby1, "2d4+2 HP")
        Geminfo.SetToolTip(Ruby2, "4d4+4 HP")
        Geminfo.SetToolTip(Ruby3, "8d4+8 HP")
        Geminfo.SetToolTip(Ruby4, "10d4+20 HP")

        Geminfo.SetToolTip(Sapphire1, "1d2+1 spell levels")
        Geminfo.SetToolTip(Sapphire2, "2d2+2 spell levels")
        Geminfo.SetToolTip(Sapphire3, "3d2+3 spell levels")
        Geminfo.SetToolTip(Sapphire4, "4d2+4 spell levels")

        Geminfo.SetToolTip(Spinel1, "10 temp HP")
        Geminfo.SetToolTip(Spinel2, "20 temp HP")
        Geminfo.SetToolTip(Spinel3, "30 temp HP")
        Geminfo.SetToolTip(Spinel4, "40 temp HP")

        Geminfo.SetToolTip(Tanzanite1, "+1 size and weapon dice")
        Geminfo.SetToolTip(Tanzanite2, "+2 size and weapon dice")
        Geminfo.SetToolTip(Tanzanite3, "+3 size and weapon dice")
        Geminfo.SetToolTip(Tanzanite4, "+4 size and weapon dice")

        Geminfo.SetToolTip(Tourmaline1, "1 Hour")
        Geminfo.SetToolTip(Tourmaline2, "8 Hours")
        Geminfo.SetToolTip(Tourmaline3, "24 Hours")
        ' All 84 tips, 21 gems times 4 sizes, are set once when the form loads. A new gem button
        ' needs its own SetToolTip line here to show a tip.
        Geminfo.SetToolTip(Tourmaline4, "7 days")

    End Sub
    ''' <summary>
    ''' Raises one cell with no bounds check. The gem and type must stay inside the array bounds, or
    ''' an IndexOutOfRangeException is thrown.
    ''' </summary>
    Private Sub Potion_Count(gem As Integer, type As Integer)

        ' Both branches of Potion_String_Gen call this only after deciding what to do with the
        ' current value. The add branch raises 0 to 1 before formatting, and the update branch
        ' raises the count only once the old text has matched.
        Potion_vals(gem, type) += 1
    End Sub
    ''' <summary>
    ''' Adds a potion line, or raises the count on its existing line. The line text also serves as
    ''' the lookup key, so all three format strings here must stay identical.
    ''' </summary>
    Private Sub Potion_String_Gen(gem As Integer, type As Integer, pot_name As String, pot_des As String)
        ' A zero count means no line exists yet. The count goes to 1 before the line is built, so
        ' a new line always starts at "1".
        If Potion_vals(gem, type) = 0 Then
            Potion_Count(gem, type)
            ' Left-aligned columns 2, 25 and 40 characters wide. For example, count 1 with
            ' "Amber-Shard" gives "1 ", a space, then the name padded to 25 characters. A count of
            ' 100 or more needs 3 characters and pushes the later columns right.
            ListBox1.Items.Add(String.Format("{0, -2} {1,-25} {2,-40}", Potion_vals(gem, type), pot_name, pot_des))
        Else
            ' The line is found by rebuilding its text with the count before the increment. For
            ' example, count 2 finds the line starting "2 " and rewrites it to start with "3 ".
            For i As Integer = 0 To ListBox1.Items.Count - 1 Step 1
                ' If no line matches, nothing changes, including the count. This relies on every
                ' nonzero count having its line in the list.
                If ListBox1.Items(i).ToString = String.Format("{0, -2} {1,-25} {2,-40}", Potion_vals(gem, type), pot_name, pot_des) Then
                    ' The raise comes after the match, not before the loop. The comparison needs
                    ' the old count to rebuild the line's current text, and raising first would
                    ' make no line match.
                    Potion_Count(gem, type)
                    ' Assigning by index replaces the entry where it stands, so the list order is
                    ' kept.
                    ListBox1.Items(i) = String.Format("{0, -2} {1,-25} {2,-40}", Potion_vals(gem, type), pot_name, pot_des)
                    ' A line is added only when the count is zero, so at most one line carries
                    ' this text and the search can stop at the first match.
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected line and zeroes its count, so the next click on that button adds a
    ''' fresh line at 1. If the count stayed nonzero, later clicks would search for a line that is
    ''' gone and do nothing.
    ''' </summary>
    Private Sub Del_Click(sender As Object, e As EventArgs) Handles Del.Click

        ' sel holds either the removed line's text or a placeholder, so the name chain below runs
        ' the same way whether or not a line was selected.
        Dim sel As String
        ' SelectedIndex is -1 when nothing is selected. "Blank" then matches none of the names
        ' below, so no count changes.
        If Not ListBox1.SelectedIndex < 0 Then
            ' The index is read once and reused, so the text read and the entry removed are the
            ' same item.
            Dim index As Integer = ListBox1.SelectedIndex
            ' The items are the strings built by Potion_String_Gen, so the gem-size name appears
            ' inside the text.
            sel = CStr(ListBox1.Items(index))
            ListBox1.Items.RemoveAt(index)
        Else
            sel = "Blank"
        End If

        ' Lines are matched by substring on the gem-size name. No name in this chain contains
        ' another, and the descriptions contain none of them, so at most one branch applies. A new
        ' gem name must keep that true and use the same row and column as its click handler.
        If sel.Contains("Amber-Shard") Then
            ' Row and column must match Amber1_Click's arguments, 0 and 0. For example, deleting
            ' the line "3  Amber-Shard ..." zeroes only this cell, and the next Amber1 click adds
            ' a new line "1  Amber-Shard ...".
            Potion_vals(0, 0) = 0
        ElseIf sel.Contains("Amber-Pebble") Then
            Potion_vals(0, 1) = 0
        ElseIf sel.Contains("Amber-Stone") Then
            Potion_vals(0, 2) = 0
        ElseIf sel.Contains("Amber-Rock") Then
            Potion_vals(0, 3) = 0

        ElseIf sel.Contains("Amethyst-Shard") Then
            ' The test uses the list name Amethyst, because the line text comes from Ame1_Click
            ' through Ame4_Click. The button prefix Ame does not appear in it.
            Potion_vals(1, 0) = 0
        ElseIf sel.Contains("Amethyst-Pebble") Then
            Potion_vals(1, 1) = 0
        ElseIf sel.Contains("Amethyst-Stone") Then
            Potion_vals(1, 2) = 0
        ElseIf sel.Contains("Amethyst-Rock") Then
            Potion_vals(1, 3) = 0

        ElseIf sel.Contains("Aquamarine-Shard") Then
            Potion_vals(2, 0) = 0
        ElseIf sel.Contains("Aquamarine-Pebble") Then
            Potion_vals(2, 1) = 0
        ElseIf sel.Contains("Aquamarine-Stone") Then
            Potion_vals(2, 2) = 0
        ElseIf sel.Contains("Aquamarine-Rock") Then
            Potion_vals(2, 3) = 0

        ElseIf sel.Contains("Aventurine-Shard") Then
            Potion_vals(3, 0) = 0
        ElseIf sel.Contains("Aventurine-Pebble") Then
            Potion_vals(3, 1) = 0
        ElseIf sel.Contains("Aventurine-Stone") Then
            Potion_vals(3, 2) = 0
        ElseIf sel.Contains("Aventurine-Rock") Then
            Potion_vals(3, 3) = 0

        ElseIf sel.Contains("Azurite-Shard") Then
            Potion_vals(4, 0) = 0
        ElseIf sel.Contains("Azurite-Pebble") Then
            Potion_vals(4, 1) = 0
        ElseIf sel.Contains("Azurite-Stone") Then
            Potion_vals(4, 2) = 0
        ElseIf sel.Contains("Azurite-Rock") Then
            Potion_vals(4, 3) = 0

        ElseIf sel.Contains("Citrine-Shard") Then
            Potion_vals(5, 0) = 0
        ElseIf sel.Contains("Citrine-Pebble") Then
            Potion_vals(5, 1) = 0
        ElseIf sel.Contains("Citrine-Stone") Then
            Potion_vals(5, 2) = 0
        ElseIf sel.Contains("Citrine-Rock") Then
            Potion_vals(5, 3) = 0

        ElseIf sel.Contains("Diamond-Shard") Then
            Potion_vals(6, 0) = 0
        ElseIf sel.Contains("Diamond-Pebble") Then
            Potion_vals(6, 1) = 0
        ElseIf sel.Contains("Diamond-Stone") Then
            Potion_vals(6, 2) = 0
        ElseIf sel.Contains("Diamond-Rock") Then
            Potion_vals(6, 3) = 0

        ElseIf sel.Contains("Emerald-Shard") Then
            Potion_vals(7, 0) = 0
        ElseIf sel.Contains("Emerald-Pebble") Then
            Potion_vals(7, 1) = 0
        ElseIf sel.Contains("Emerald-Stone") Then
            Potion_vals(7, 2) = 0
        ElseIf sel.Contains("Emerald-Rock") Then
            Potion_vals(7, 3) = 0

        ElseIf sel.Contains("Fluorite-Shard") Then
            Potion_vals(8, 0) = 0
        ElseIf sel.Contains("Fluorite-Pebble") Then
            Potion_vals(8, 1) = 0
        ElseIf sel.Contains("Fluorite-Stone") Then
            Potion_vals(8, 2) = 0
        ElseIf sel.Contains("Fluorite-Rock") Then
            Potion_vals(8, 3) = 0

        ElseIf sel.Contains("Garnet-Shard") Then
            Potion_vals(9, 0) = 0
        ElseIf sel.Contains("Garnet-Pebble") Then
            Potion_vals(9, 1) = 0
        ElseIf sel.Contains("Garnet-Stone") Then
            Potion_vals(9, 2) = 0
        ElseIf sel.Contains("Garnet-Rock") Then
            Potion_vals(9, 3) = 0

        ElseIf sel.Contains("Jade-Shard") Then
            Potion_vals(10, 0) = 0
        ElseIf sel.Contains("Jade-Pebble") Then
            Potion_vals(10, 1) = 0
        ElseIf sel.Contains("Jade-Stone") Then
            Potion_vals(10, 2) = 0
        ElseIf sel.Contains("Jade-Rock") Then
            Potion_vals(10, 3) = 0

        ElseIf sel.Contains("Jasper-Shard") Then
            Potion_vals(11, 0) = 0
        ElseIf sel.Contains("Jasper-Pebble") Then
            Potion_vals(11, 1) = 0
        ElseIf sel.Contains("Jasper-Stone") Then
            Potion_vals(11, 2) = 0
        ElseIf sel.Contains("Jasper-Rock") Then
            Potion_vals(11, 3) = 0

        ElseIf sel.Contains("Opal-Shard") Then
            Potion_vals(12, 0) = 0
        ElseIf sel.Contains("Opal-Pebble") Then
            Potion_vals(12, 1) = 0
        ElseIf sel.Contains("Opal-Stone") Then
            Potion_vals(12, 2) = 0
        ElseIf sel.Contains("Opal-Rock") Then
            Potion_vals(12, 3) = 0

        ElseIf sel.Contains("Pearl-Shard") Then
            Potion_vals(13, 0) = 0
        ElseIf sel.Contains("Pearl-Pebble") Then
            Potion_vals(13, 1) = 0
        ElseIf sel.Contains("Pearl-Stone") Then
            Potion_vals(13, 2) = 0
        ElseIf sel.Contains("Pearl-Rock") Then
            Potion_vals(13, 3) = 0

        ElseIf sel.Contains("Peridot-Shard") Then
            Potion_vals(14, 0) = 0
        ElseIf sel.Contains("Peridot-Pebble") Then
            Potion_vals(14, 1) = 0
        ElseIf sel.Contains("Peridot-Stone") Then
            Potion_vals(14, 2) = 0
        ElseIf sel.Contains("Peridot-Rock") Then
            Potion_vals(14, 3) = 0

        ElseIf sel.Contains("Rhodonite-Shard") Then
            Potion_vals(15, 0) = 0
        ElseIf sel.Contains("Rhodonite-Pebble") Then
            Potion_vals(15, 1) = 0
        ElseIf sel.Contains("Rhodonite-Stone") Then
            Potion_vals(15, 2) = 0
        ElseIf sel.Contains("Rhodonite-Rock") Then
            Potion_vals(15, 3) = 0

        ElseIf sel.Contains("Ruby-Shard") Then
            Potion_vals(16, 0) = 0
        ElseIf sel.Contains("Ruby-Pebble") Then
            Potion_vals(16, 1) = 0
        ElseIf sel.Contains("Ruby-Stone") Then
            ' Worked example: a selected line "2  Ruby-Stone ..." fails the 64 tests for Amber
            ' through Rhodonite and the two Ruby tests above. It then matches here and zeroes row
            ' 16, column 2, the cell Ruby3_Click raises.
            Potion_vals(16, 2) = 0
        ElseIf sel.Contains("Ruby-Rock") Then
            Potion_vals(16, 3) = 0

        ElseIf sel.Contains("Sapphire-Shard") Then
            Potion_vals(17, 0) = 0
        ElseIf sel.Contains("Sapphire-Pebble") Then
            Potion_vals(17, 1) = 0
        ElseIf sel.Contains("Sapphire-Stone") Then
            Potion_vals(17, 2) = 0
        ElseIf sel.Contains("Sapphire-Rock") Then
            Potion_vals(17, 3) = 0

        ElseIf sel.Contains("Spinel-Shard") Then
            Potion_vals(18, 0) = 0
        ElseIf sel.Contains("Spinel-Pebble") Then
            Potion_vals(18, 1) = 0
        ElseIf sel.Contains("Spinel-Stone") Then
            Potion_vals(18, 2) = 0
        ElseIf sel.Contains("Spinel-Rock") Then
            Potion_vals(18, 3) = 0

        ElseIf sel.Contains("Tanzanite-Shard") Then
            Potion_vals(19, 0) = 0
        ElseIf sel.Contains("Tanzanite-Pebble") Then
            Potion_vals(19, 1) = 0
        ElseIf sel.Contains("Tanzanite-Stone") Then
            Potion_vals(19, 2) = 0
        ElseIf sel.Contains("Tanzanite-Rock") Then
            Potion_vals(19, 3) = 0

        ElseIf sel.Contains("Tourmaline-Shard") Then
            Potion_vals(20, 0) = 0
        ElseIf sel.Contains("Tourmaline-Pebble") Then
            Potion_vals(20, 1) = 0
        ElseIf sel.Contains("Tourmaline-Stone") Then
            Potion_vals(20, 2) = 0
        ElseIf sel.Contains("Tourmaline-Rock") Then
            ' When no test matches, as with the "Blank" placeholder, no count changes.
            ' Craft1_Click depends on this method changing at most one cell, because it finds the
            ' crafted potion by comparing counts before and after the call.
            Potion_vals(20, 3) = 0
        End If
    End Sub

    ''' <summary>
    ''' Empties the list and zeroes every count, so the next click on any button adds a fresh line
    ''' at 1.
    ''' </summary>
    Private Sub Clear_Click(sender As Object, e As EventArgs) Handles Clear.Click

        ' Both steps are needed together. A line left in the list with its count at zero would get
        ' a second line with the same text on the next click. A count left nonzero without its
        ' line would make later clicks search in vain.
        ListBox1.Items.Clear()
        ' Array.Clear treats the two-dimensional array as one run of 110 elements, 22 times 5.
        ' Index 0 and Potion_vals.Length therefore cover every cell in one call.
        Array.Clear(Potion_vals, 0, Potion_vals.Length)
    End Sub

    ''' <summary>
    ''' Crafts one of the selected potion. Del_Click's chain finds the line's row and column: it
    ''' removes the line and zeroes that one count, which then goes back one lower, with its line
    ''' rewritten in the same place. A line at 1 stays deleted, as Del_Click leaves it.
    ''' </summary>
    Private Sub Craft1_Click(sender As Object, e As EventArgs) Handles Craft1.Click

        ' Without a selection there is nothing to craft, and Del_Click would zero nothing anyway,
        ' so the method stops before taking a snapshot.
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        ' Saved because Del_Click removes this entry. The rewritten line is inserted back at this
        ' index, so it returns to the same place in the list.
        Dim index As Integer = ListBox1.SelectedIndex
        ' The text must be read before Del_Click removes it, because it is the source for the
        ' rewritten line.
        Dim sel As String = CStr(ListBox1.Items(index))
        ' Clone copies the Integer values, so before keeps the counts as they were ahead of
        ' Del_Click. Comparing it with Potion_vals afterward shows which cell Del_Click zeroed.
        Dim before As Integer(,) = CType(Potion_vals.Clone(), Integer(,))
        ' Called directly, with the same sender and arguments. Del_Click reads
        ' ListBox1.SelectedIndex itself, which still equals index here, so it removes the same
        ' line.
        Del_Click(sender, e)

        ' Every cell is scanned because the cell is identified only by Del_Click's name chain. At
        ' most one cell goes from nonzero to zero in that call.
        For gem As Integer = 0 To Potion_vals.GetUpperBound(0)
            For type As Integer = 0 To Potion_vals.GetUpperBound(1)
                ' A cell that was already zero is skipped, because its before value is 0. A cell
                ' at 1 fails the greater-than-one test, so its line stays removed and its count
                ' stays 0, ready for a fresh line.
                If before(gem, type) > 1 AndAlso Potion_vals(gem, type) = 0 Then
                    ' For example, "3  Ruby-Stone ..." leaves before(16, 2) at 3, so the count
                    ' becomes 2. CStr(3) is one character, so the substring drops the "3" and
                    ' TrimStart removes the spaces. The rebuilt line starts "2  Ruby-Stone",
                    ' exactly as Potion_String_Gen would build it, so later Ruby3 clicks still
                    ' find it. A count of 10 drops two characters the same way.
                    Potion_vals(gem, type) = before(gem, type) - 1
                    ' The text after the count is kept as it is, name and description padded.
                    ListBox1.Items.Insert(index, String.Format("{0, -2} {1}", Potion_vals(gem, type), sel.Substring(CStr(before(gem, type)).Length).TrimStart()))
                    ' Reselecting the rewritten line lets repeated Craft1 clicks craft the same
                    ' potion again. Each click lowers the count by one until it reaches 1 and the
                    ' line is removed.
                    ListBox1.SelectedIndex = index
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Orders the lines A to Z by the gem-size name, the text after the count.
    ''' </summary>
    Private Sub Sort_Click(sender As Object, e As EventArgs) Handles Sort.Click

        ' The key skips the count. IndexOf finds the first space after it and TrimStart removes
        ' the padding, so "12 Amber-Rock" and "1  Amber-Rock" both sort on "Amber-Rock ...".
        ' Within a gem the sizes fall alphabetically, Pebble, Rock, Shard, Stone. Cast(Of String)
        ' needs every item to be a String, which holds for the lines this class adds.
        Dim lines As String() = ListBox1.Items.Cast(Of String)().OrderBy(Function(line) line.Substring(line.IndexOf(" "c)).TrimStart()).ToArray()
        ' ToArray runs the query in full before the list is cleared. The query reads
        ' ListBox1.Items, so clearing first would leave nothing to add back.
        ListBox1.Items.Clear()
        ListBox1.Items.AddRange(lines)
    End Sub

    ''' <summary>
    ''' Orders the lines by grade, Low to High. Lines of one grade keep their order.
    ''' </summary>
    Private Sub Sortlow_Click(sender As Object, e As EventArgs) Handles Sortlow.Click

        Dim lines As New List(Of String)
        ' The array fixes the grade order, Shard as Low through Rock as V.High, matching the
        ' descriptions the click handlers pass. With the leading hyphen each suffix matches only
        ' inside the gem-size name, never the description.
        For Each size As String In {"-Shard", "-Pebble", "-Stone", "-Rock"}
            ' Where keeps the list order, and each pass adds the lines of one size. Every line
            ' must contain exactly one of the four suffixes, or it would be lost at the Clear
            ' below or listed twice.
            lines.AddRange(ListBox1.Items.Cast(Of String)().Where(Function(line) line.Contains(size)))
        Next
        ' All four passes have already been read into lines. AddRange on a List consumes each
        ' Where query at once, while ListBox1.Items still holds every line.
        ListBox1.Items.Clear()
        ListBox1.Items.AddRange(lines.ToArray())
    End Sub

    ''' <summary>
    ''' Each gem's panel is six controls named after it: its label, its four size buttons and its
    ''' effect text.
    ''' </summary>
    Dim Gem_names() As String = {"Amber", "Ame", "Aqua", "Aven", "Azu", "Citrine", "Diamond", "Emerald", "Fluo", "Garnet", "Jade",
        "Jasper", "Opal", "Pearl", "Peridot", "Rhodonite", "Ruby", "Sapphire", "Spinel", "Tanzanite", "Tourmaline"}

    ''' <summary>
    ''' Shows the panels of the given gems and hides every other gem panel.
    ''' </summary>
    Private Sub Gem_Filter(ParamArray shown() As String)

        ' Visible is set on every gem panel in each call, shown or not. A filter therefore
        ' replaces the previous one instead of adding to it.
        For Each gem As String In Gem_names
            ' Names are built by joining strings. Amber with "1" gives Amber1, the button
            ' Amber1_Click handles, and Amber with "label" gives Amberlabel. Across 21 gems this
            ' reaches 126 controls.
            For Each part As String In {"label", "1", "2", "3", "4", "text"}
                ' The form's Controls indexer looks up controls placed directly on the form, so
                ' each built name must be one of them. Contains compares whole strings, so shown
                ' must hold control prefixes such as Ame, not list names such as Amethyst.
                Controls(gem & part).Visible = shown.Contains(gem)
            Next
        Next
    End Sub

    Private Sub Stats_Click(sender As Object, e As EventArgs) Handles Stats.Click
        ' Shows the six gems whose tooltips raise an ability score: WIS, INT, DEX, CON, STR and
        ' CHA.
        Gem_Filter("Amber", "Ame", "Aven", "Azu", "Jasper", "Rhodonite")
    End Sub

    Private Sub Physical_Click(sender As Object, e As EventArgs) Handles Physical.Click
        ' Shows seven gems. Aqua, Citrine, Emerald, Garnet, Ruby and Tourmaline are in none of the
        ' three group filters, so only Resetfilt_Click shows them again.
        Gem_Filter("Diamond", "Fluo", "Jade", "Opal", "Peridot", "Spinel", "Tanzanite")
    End Sub

    Private Sub Spellcasting_Click(sender As Object, e As EventArgs) Handles Spellcasting.Click
        ' Filtering changes only which panels are visible. The list, the counts and any lines for
        ' hidden gems stay as they are.
        Gem_Filter("Pearl", "Sapphire")
    End Sub

    Private Sub Resetfilt_Click(sender As Object, e As EventArgs) Handles Resetfilt.Click
        ' Passing the String array to the ParamArray hands it over as shown itself, so every name
        ' matches and all 21 panels become visible.
        Gem_Filter(Gem_names)
    End Sub

    ''' <summary>
    ''' Each handler passes the row, column, gem-size name and description. The name must be the one
    ''' Del_Click tests for the same row and column, or deleting the line will not reset its count.
    ''' </summary>
    Private Sub Amber1_Click(sender As Object, e As EventArgs) Handles Amber1.Click
        ' Amber buttons use row 0. The button digit 1 to 4 maps to columns 0 to 3, the same cells
        ' Del_Click zeroes for Amber lines.
        Potion_String_Gen(0, 0, "Amber-Shard", "Low Potion of Understanding")
    End Sub

    Private Sub Amber2_Click(sender As Object, e As EventArgs) Handles Amber2.Click
        Potion_String_Gen(0, 1, "Amber-Pebble", "Med Potion of Understanding")
    End Sub

    Private Sub Amber3_Click(sender As Object, e As EventArgs) Handles Amber3.Click
        Potion_String_Gen(0, 2, "Amber-Stone", "High Potion of Understanding")
    End Sub

    Private Sub Amber4_Click(sender As Object, e As EventArgs) Handles Amber4.Click
        ' Column 3 is Rock, the highest size. It matches "V.High" in the description and the last
        ' suffix in Sortlow_Click's order.
        Potion_String_Gen(0, 3, "Amber-Rock", "V.High Potion of Understanding")
    End Sub

    Private Sub Ame1_Click(sender As Object, e As EventArgs) Handles Ame1.Click
        ' The name passed is Amethyst-Shard, although the button carries the Ame prefix. Del_Click
        ' tests this same full name for row 1, column 0.
        Potion_String_Gen(1, 0, "Amethyst-Shard", "Low Potion of Thought")
    End Sub

    Private Sub Ame2_Click(sender As Object, e As EventArgs) Handles Ame2.Click
        Potion_String_Gen(1, 1, "Amethyst-Pebble", "Med Potion of Thought")
    End Sub

    Private Sub Ame3_Click(sender As Object, e As EventArgs) Handles Ame3.Click
        Potion_String_Gen(1, 2, "Amethyst-Stone", "High Potion of Thought")
    End Sub

    Private Sub Ame4_Click(sender As Object, e As EventArgs) Handles Ame4.Click
        Potion_String_Gen(1, 3, "Amethyst-Rock", "V.High Potion of Thought")
    End Sub

    Private Sub Aqua1_Click(sender As Object, e As EventArgs) Handles Aqua1.Click
        ' Aquamarine, row 2, belongs to no group filter, so after a filter hides its panel only
        ' Resetfilt_Click shows these buttons again.
        Potion_String_Gen(2, 0, "Aquamarine-Shard", "Low Potion of Vitality")
    End Sub

    Private Sub Aqua2_Click(sender As Object, e As EventArgs) Handles Aqua2.Click
        Potion_String_Gen(2, 1, "Aquamarine-Pebble", "Med Potion of Vitality")
    End Sub

    Private Sub Aqua3_Click(sender As Object, e As EventArgs) Handles Aqua3.Click
        Potion_String_Gen(2, 2, "Aquamarine-Stone", "High Potion of Vitality")
    End Sub

    Private Sub Aqua4_Click(sender As Object, e As EventArgs) Handles Aqua4.Click
        Potion_String_Gen(2, 3, "Aquamarine-Rock", "V.High Potion of Vitality")
    End Sub

    Private Sub Aven1_Click(sender As Object, e As EventArgs) Handles Aven1.Click
        Potion_String_Gen(3, 0, "Aventurine-Shard", "Low Potion of Quickness")
    End Sub

    Private Sub Aven2_Click(sender As Object, e As EventArgs) Handles Aven2.Click
        Potion_String_Gen(3, 1, "Aventurine-Pebble", "Med Potion of Quickness")
    End Sub

    Private Sub Aven3_Click(sender As Object, e As EventArgs) Handles Aven3.Click
        Potion_String_Gen(3, 2, "Aventurine-Stone", "High Potion of Quickness")
    End Sub

    Private Sub Aven4_Click(sender As Object, e As EventArgs) Handles Aven4.Click
        Potion_String_Gen(3, 3, "Aventurine-Rock", "V.High Potion of Quickness")
    End Sub

    Private Sub Azu1_Click(sender As Object, e As EventArgs) Handles Azu1.Click
        Potion_String_Gen(4, 0, "Azurite-Shard", "Low Potion of Fortitude")
    End Sub

    Private Sub Azu2_Click(sender As Object, e As EventArgs) Handles Azu2.Click
        Potion_String_Gen(4, 1, "Azurite-Pebble", "Med Potion of Fortitude")
    End Sub

    Private Sub Azu3_Click(sender As Object, e As EventArgs) Handles Azu3.Click
        Potion_String_Gen(4, 2, "Azurite-Stone", "High Potion of Fortitude")
    End Sub

    Private Sub Azu4_Click(sender As Object, e As EventArgs) Handles Azu4.Click
        Potion_String_Gen(4, 3, "Azurite-Rock", "V.High Potion of Fortitude")
    End Sub

    Private Sub Citrine1_Click(sender As Object, e As EventArgs) Handles Citrine1.Click
        Potion_String_Gen(5, 0, "Citrine-Shard", "Low Potion of Advantage")
    End Sub

    Private Sub Citrine2_Click(sender As Object, e As EventArgs) Handles Citrine2.Click
        Potion_String_Gen(5, 1, "Citrine-Pebble", "Med Potion of Advantage")
    End Sub

    Private Sub Citrine3_Click(sender As Object, e As EventArgs) Handles Citrine3.Click
        Potion_String_Gen(5, 2, "Citrine-Stone", "High Potion of Advantage")
    End Sub

    Private Sub Citrine4_Click(sender As Object, e As EventArgs) Handles Citrine4.Click
        Potion_String_Gen(5, 3, "Citrine-Rock", "V.High Potion of Advantage")
    End Sub

    Private Sub Diamond1_Click(sender As Object, e As EventArgs) Handles Diamond1.Click
        Potion_String_Gen(6, 0, "Diamond-Shard", "Low Potion of Invulnerability")
    End Sub

    Private Sub Diamond2_Click(sender As Object, e As EventArgs) Handles Diamond2.Click
        Potion_String_Gen(6, 1, "Diamond-Pebble", "Med Potion of Invulnerability")
    End Sub

    Private Sub Diamond3_Click(sender As Object, e As EventArgs) Handles Diamond3.Click
        Potion_String_Gen(6, 2, "Diamond-Stone", "High Potion of Invulnerability")
    End Sub

    Private Sub Diamond4_Click(sender As Object, e As EventArgs) Handles Diamond4.Click
        Potion_String_Gen(6, 3, "Diamond-Rock", "V.High Potion of Invulnerability")
    End Sub

    Private Sub Emerald1_Click(sender As Object, e As EventArgs) Handles Emerald1.Click
        Potion_String_Gen(7, 0, "Emerald-Shard", "Low Potion of Yore")
    End Sub

    Private Sub Emerald2_Click(sender As Object, e As EventArgs) Handles Emerald2.Click
        Potion_String_Gen(7, 1, "Emerald-Pebble", "Med Potion of Yore")
    End Sub

    Private Sub Emerald3_Click(sender As Object, e As EventArgs) Handles Emerald3.Click
        Potion_String_Gen(7, 2, "Emerald-Stone", "High Potion of Yore")
    End Sub

    Private Sub Emerald4_Click(sender As Object, e As EventArgs) Handles Emerald4.Click
        Potion_String_Gen(7, 3, "Emerald-Rock", "V.High Potion of Yore")
    End Sub

    Private Sub Fluo1_Click(sender As Object, e As EventArgs) Handles Fluo1.Click
        ' Fluorite-Shard is the name Del_Click tests for row 8, column 0, while Gem_Filter knows
        ' this panel only as Fluo.
        Potion_String_Gen(8, 0, "Fluorite-Shard", "Low Potion of Wrath")
    End Sub

    Private Sub Fluo2_Click(sender As Object, e As EventArgs) Handles Fluo2.Click
        Potion_String_Gen(8, 1, "Fluorite-Pebble", "Med Potion of Wrath")
    End Sub

    Private Sub Fluo3_Click(sender As Object, e As EventArgs) Handles Fluo3.Click
        Potion_String_Gen(8, 2, "Fluorite-Stone", "High Potion of Wrath")
    End Sub

    Private Sub Fluo4_Click(sender As Object, e As EventArgs) Handles Fluo4.Click
        Potion_String_Gen(8, 3, "Fluorite-Rock", "V.High Potion of Wrath")
    End Sub

    Private Sub Garnet1_Click(sender As Object, e As EventArgs) Handles Garnet1.Click
        Potion_String_Gen(9, 0, "Garnet-Shard", "Low Potion of Mind Control")
    End Sub

    Private Sub Garnet2_Click(sender As Object, e As EventArgs) Handles Garnet2.Click
        Potion_String_Gen(9, 1, "Garnet-Pebble", "Med Potion of Mind Control")
    End Sub

    Private Sub Garnet3_Click(sender As Object, e As EventArgs) Handles Garnet3.Click
        Potion_String_Gen(9, 2, "Garnet-Stone", "High Potion of Mind Control")
    End Sub

    Private Sub Garnet4_Click(sender As Object, e As EventArgs) Handles Garnet4.Click
        Potion_String_Gen(9, 3, "Garnet-Rock", "V.High Potion of Mind Control")
    End Sub

    Private Sub Jade1_Click(sender As Object, e As EventArgs) Handles Jade1.Click
        Potion_String_Gen(10, 0, "Jade-Shard", "Low Potion of Speed")
    End Sub

    Private Sub Jade2_Click(sender As Object, e As EventArgs) Handles Jade2.Click
        Potion_String_Gen(10, 1, "Jade-Pebble", "Med Potion of Speed")
    End Sub

    Private Sub Jade3_Click(sender As Object, e As EventArgs) Handles Jade3.Click
        Potion_String_Gen(10, 2, "Jade-Stone", "High Potion of Speed")
    End Sub

    Private Sub Jade4_Click(sender As Object, e As EventArgs) Handles Jade4.Click
        Potion_String_Gen(10, 3, "Jade-Rock", "V.High Potion of Speed")
    End Sub

    Private Sub Jasper1_Click(sender As Object, e As EventArgs) Handles Jasper1.Click
        Potion_String_Gen(11, 0, "Jasper-Shard", "Low Potion of Strength")
    End Sub

    Private Sub Jasper2_Click(sender As Object, e As EventArgs) Handles Jasper2.Click
        Potion_String_Gen(11, 1, "Jasper-Pebble", "Med Potion of Strength")
    End Sub

    Private Sub Jasper3_Click(sender As Object, e As EventArgs) Handles Jasper3.Click
        Potion_String_Gen(11, 2, "Jasper-Stone", "High Potion of Strength")
    End Sub

    Private Sub Jasper4_Click(sender As Object, e As EventArgs) Handles Jasper4.Click
        Potion_String_Gen(11, 3, "Jasper-Rock", "V.High Potion of Strength")
    End Sub

    Private Sub Opal1_Click(sender As Object, e As EventArgs) Handles Opal1.Click
        Potion_String_Gen(12, 0, "Opal-Shard", "Low Potion of Sharpness")
    End Sub

    Private Sub Opal2_Click(sender As Object, e As EventArgs) Handles Opal2.Click
        Potion_String_Gen(12, 1, "Opal-Pebble", "Med Potion of Sharpness")
    End Sub

    Private Sub Opal3_Click(sender As Object, e As EventArgs) Handles Opal3.Click
        Potion_String_Gen(12, 2, "Opal-Stone", "High Potion of Sharpness")
    End Sub

    Private Sub Opal4_Click(sender As Object, e As EventArgs) Handles Opal4.Click
        Potion_String_Gen(12, 3, "Opal-Rock", "V.High Potion of Sharpness")
    End Sub

    Private Sub Pearl1_Click(sender As Object, e As EventArgs) Handles Pearl1.Click
        Potion_String_Gen(13, 0, "Pearl-Shard", "Low Potion of Power")
    End Sub

    Private Sub Pearl2_Click(sender As Object, e As EventArgs) Handles Pearl2.Click
        Potion_String_Gen(13, 1, "Pearl-Pebble", "Med Potion of Power")
    End Sub

    Private Sub Pearl3_Click(sender As Object, e As EventArgs) Handles Pearl3.Click
        Potion_String_Gen(13, 2, "Pearl-Stone", "High Potion of Power")
    End Sub

    Private Sub Pearl4_Click(sender As Object, e As EventArgs) Handles Pearl4.Click
        Potion_String_Gen(13, 3, "Pearl-Rock", "V.High Potion of Power")
    End Sub

    Private Sub Peridot1_Click(sender As Object, e As EventArgs) Handles Peridot1.Click
        Potion_String_Gen(14, 0, "Peridot-Shard", "Low Potion of Defense")
    End Sub

    Private Sub Peridot2_Click(sender As Object, e As EventArgs) Handles Peridot2.Click
        Potion_String_Gen(14, 1, "Peridot-Pebble", "Med Potion of Defense")
    End Sub

    Private Sub Peridot3_Click(sender As Object, e As EventArgs) Handles Peridot3.Click
        Potion_String_Gen(14, 2, "Peridot-Stone", "High Potion of Defense")
    End Sub

    Private Sub Peridot4_Click(sender As Object, e As EventArgs) Handles Peridot4.Click
        Potion_String_Gen(14, 3, "Peridot-Rock", "V.High Potion of Defense")
    End Sub

    Private Sub Rhodonite1_Click(sender As Object, e As EventArgs) Handles Rhodonite1.Click
        Potion_String_Gen(15, 0, "Rhodonite-Shard", "Low Potion of Influence")
    End Sub

    Private Sub Rhodonite2_Click(sender As Object, e As EventArgs) Handles Rhodonite2.Click
        Potion_String_Gen(15, 1, "Rhodonite-Pebble", "Med Potion of Influence")
    End Sub

    Private Sub Rhodonite3_Click(sender As Object, e As EventArgs) Handles Rhodonite3.Click
        Potion_String_Gen(15, 2, "Rhodonite-Stone", "High Potion of Influence")
    End Sub

    Private Sub Rhodonite4_Click(sender As Object, e As EventArgs) Handles Rhodonite4.Click
        Potion_String_Gen(15, 3, "Rhodonite-Rock", "V.High Potion of Influence")
    End Sub

    Private Sub Ruby1_Click(sender As Object, e As EventArgs) Handles Ruby1.Click
        Potion_String_Gen(16, 0, "Ruby-Shard", "Low Potion of Healing")
    End Sub

    Private Sub Ruby2_Click(sender As Object, e As EventArgs) Handles Ruby2.Click
        Potion_String_Gen(16, 1, "Ruby-Pebble", "Med Potion of Healing")
    End Sub

    Private Sub Ruby3_Click(sender As Object, e As EventArgs) Handles Ruby3.Click
        ' Row 16, column 2 is the cell used in the Ruby-Stone examples traced through Del_Click
        ' and Craft1_Click above.
        Potion_String_Gen(16, 2, "Ruby-Stone", "High Potion of Healing")
    End Sub

    Private Sub Ruby4_Click(sender As Object, e As EventArgs) Handles Ruby4.Click
        Potion_String_Gen(16, 3, "Ruby-Rock", "V.High Potion of Healing")
    End Sub

    Private Sub Sapphire1_Click(sender As Object, e As EventArgs) Handles Sapphire1.Click
        Potion_String_Gen(17, 0, "Sapphire-Shard", "Low Potion of Mana")
    End Sub

    Private Sub Sapphire2_Click(sender As Object, e As EventArgs) Handles Sapphire2.Click
        Potion_String_Gen(17, 1, "Sapphire-Pebble", "Med Potion of Mana")
    End Sub

    Private Sub Sapphire3_Click(sender As Object, e As EventArgs) Handles Sapphire3.Click
        Potion_String_Gen(17, 2, "Sapphire-Stone", "High Potion of Mana")
    End Sub

    Private Sub Sapphire4_Click(sender As Object, e As EventArgs) Handles Sapphire4.Click
        Potion_String_Gen(17, 3, "Sapphire-Rock", "V.High Potion of Mana")
    End Sub

    Private Sub Spinel1_Click(sender As Object, e As EventArgs) Handles Spinel1.Click
        Potion_String_Gen(18, 0, "Spinel-Shard", "Low Potion of Heroism")
    End Sub

    Private Sub Spinel2_Click(sender As Object, e As EventArgs) Handles Spinel2.Click
        Potion_String_Gen(18, 1, "Spinel-Pebble", "Med Potion of Heroism")
    End Sub

    Private Sub Spinel3_Click(sender As Object, e As EventArgs) Handles Spinel3.Click
        Potion_String_Gen(18, 2, "Spinel-Stone", "High Potion of Heroism")
    End Sub

    Private Sub Spinel4_Click(sender As Object, e As EventArgs) Handles Spinel4.Click
        Potion_String_Gen(18, 3, "Spinel-Rock", "V.High Potion of Heroism")
    End Sub

    Private Sub Tanzanite1_Click(sender As Object, e As EventArgs) Handles Tanzanite1.Click
        Potion_String_Gen(19, 0, "Tanzanite-Shard", "Low Potion of Growth")
    End Sub

    Private Sub Tanzanite2_Click(sender As Object, e As EventArgs) Handles Tanzanite2.Click
        Potion_String_Gen(19, 1, "Tanzanite-Pebble", "Med Potion of Growth")
    End Sub

    Private Sub Tanzanite3_Click(sender As Object, e As EventArgs) Handles Tanzanite3.Click
        Potion_String_Gen(19, 2, "Tanzanite-Stone", "High Potion of Growth")
    End Sub

    Private Sub Tanzanite4_Click(sender As Object, e As EventArgs) Handles Tanzanite4.Click
        Potion_String_Gen(19, 3, "Tanzanite-Rock", "V.High Potion of Growth")
    End Sub

    Private Sub Tourmaline1_Click(sender As Object, e As EventArgs) Handles Tourmaline1.Click
        ' The Tourmaline descriptions read "Low Love Potion" instead of following the "Potion of"
        ' pattern. No code matches on descriptions, so only the name, row and column must agree
        ' with Del_Click.
        Potion_String_Gen(20, 0, "Tourmaline-Shard", "Low Love Potion")
    End Sub

    Private Sub Tourmaline2_Click(sender As Object, e As EventArgs) Handles Tourmaline2.Click
        Potion_String_Gen(20, 1, "Tourmaline-Pebble", "Med Love Potion")
    End Sub

    Private Sub Tourmaline3_Click(sender As Object, e As EventArgs) Handles Tourmaline3.Click
        Potion_String_Gen(20, 2, "Tourmaline-Stone", "High Love Potion")
    End Sub

    Private Sub Tourmaline4_Click(sender As Object, e As EventArgs) Handles Tourmaline4.Click
        ' Row 20, column 3 is the last cell any handler raises. Its name, Tourmaline-Rock, ends
        ' the Del_Click chain, and its "-Rock" suffix places it in the last group of
        ' Sortlow_Click.
        Potion_String_Gen(20, 3, "Tourmaline-Rock", "V.High Love Potion")
    End Sub
End Class
