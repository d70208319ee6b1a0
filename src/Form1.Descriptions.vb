Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The box is rebuilt on a click and on every selection change, so moving with the arrow keys
    ''' describes the newly selected item too. The whole potion table lives in this one If
    ''' chain: 21 gems in alphabetical order, times four sizes, gives 84 branches.
    ''' </summary>
    Private Sub Info_disp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.Click, ListBox1.SelectedIndexChanged
        ' "blank" contains none of the gem keys. With nothing selected, every test below fails and
        ' the box keeps its current text rather than being cleared.
        Dim selected_item As String = "blank"
        ' SelectedIndex is -1 while no item is selected. Reading Items at -1 would throw
        ' ArgumentOutOfRangeException, so the item is read only for an index of zero or more.
        If ListBox1.SelectedIndex >= 0 Then
            ' CStr converts the stored object, so the list is expected to hold strings. An item of
            ' a type CStr cannot convert raises InvalidCastException here, before any key is
            ' tested.
            selected_item = CStr(ListBox1.Items(ListBox1.SelectedIndex))
        End If

        ' Keys are tested with String.Contains, which is ordinal and case-sensitive. The item text
        ' only has to include the key somewhere, so a longer label around "Amber-Shard" still
        ' matches, but "amber-shard" does not. The first true test wins and the rest are skipped.
        ' No key here lies inside another because each is gem, hyphen, size. A new key that sits
        ' inside a later one would hide it unless it is tested after it. There is no final Else,
        ' so an item that matches none of the keys leaves the box unchanged.
        If selected_item.Contains("Amber-Shard") Then
            ' Every branch begins by assigning Text, which throws away whatever the previous
            ' selection left, and only then appends. A branch that began with AppendText would
            ' stack its entries under the old gem's. Each string is passed to String.Format as a
            ' format string with no arguments. A literal brace anywhere in the text, such as "{"
            ' or "{0}", therefore throws FormatException when the item is clicked. Braces must be
            ' written doubled as "{{" and "}}" for them to appear at all.
            Infobox.Text = String.Format("Low Potion of Understanding" & vbNewLine)
            ' This is the first of six ability-score potions: Amber WIS, Amethyst INT, Aventurine
            ' DEX, Azurite CON, Jasper STR and Rhodonite CHA. All six use the same numbers and
            ' differ only in the ability and the potion name. To keep them aligned, a change to
            ' one ladder has to be repeated in the other five. The drinkable potion adds 2 per
            ' grade: Shard +2, Pebble +4, Stone +6, Rock +8.
            Infobox.AppendText(String.Format("+2 WIS score and Maximum for 1 hour" & vbNewLine))
        ElseIf selected_item.Contains("Amber-Pebble") Then
            ' Each gem has four size keys, and each maps to the grade word that starts every title
            ' in its branch. Shard is Low, Pebble is Med, Stone is High and Rock is Very High. The
            ' count of entries grows with size: Shard 1, Pebble 2, Stone 6, Rock 10. This holds
            ' for all 21 gems.
            Infobox.Text = String.Format("Med Potion of Understanding" & vbNewLine)
            ' The Med drinkable value is the Shard value raised by one step of 2, so +2 becomes
            ' +4. The title went in through the Text assignment above, and this is the first
            ' AppendText. The effect line therefore sits directly under the title, with no empty
            ' line between them.
            Infobox.AppendText(String.Format("+4 WIS score and Maximum for 1 hour" & vbNewLine))
            ' A lone vbNewLine between entries gives exactly one empty line, because the entry
            ' above already ends with its own vbNewLine. vbNewLine is the two-character CR LF
            ' pair. The text built by any branch therefore ends with one trailing line break after
            ' its last entry.
            Infobox.AppendText(String.Format(vbNewLine))
            ' The Contact entry carries the value one grade below the drinkable potion of the same
            ' stone, and it is applied to an ally with a bonus action. Here that means Med Contact
            ' shows the Low value, +2, while the Med drinkable shows +4. Every gem's Pebble branch
            ' follows the same pattern.
            Infobox.AppendText(String.Format("Med Contact Potion of Understanding" & vbNewLine))
            ' Contact joins its ally clause to the effect with a full stop on a single line, so
            ' this entry takes two lines: title and effect. It is the last call in the branch, so
            ' the box ends on this line's own break and no empty separator follows it.
            Infobox.AppendText(String.Format("+2 WIS score and Maximum for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Amber-Stone") Then
            ' The Stone branch is the first to hold area variants and has six entries in a fixed
            ' order: drinkable, Contact, Super Contact, Burst, Gaseous, Aura. Worked from +6:
            ' Contact is one grade down at +4. Super Contact is two down at +2. Burst, Gaseous and
            ' Aura also sit two down at +2, matching Super Contact.
            Infobox.Text = String.Format("High Potion of Understanding" & vbNewLine)
            ' +6 is the top value in this branch and the starting point for the worked values in
            ' the comment above. Each later entry in the branch repeats this sentence and changes
            ' only the number and the tail. A wording change made here has to be copied into all
            ' six entries below by hand.
            Infobox.AppendText(String.Format("+6 WIS score and Maximum for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Understanding" & vbNewLine))
            ' +4 here equals the Med drinkable value. The tail "with a bonus action" is the only
            ' text that tells Contact apart from Super Contact, whose tail names a free
            ' interaction instead. The effect wording before the tail is the same in both.
            Infobox.AppendText(String.Format("+4 WIS score and Maximum for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            ' Super Contact sits one grade below Contact. It costs a free interaction where
            ' Contact costs a bonus action. At Stone it lands on the Low value, and at Rock on the
            ' Med value.
            Infobox.AppendText(String.Format("High Super Contact Potion of Understanding" & vbNewLine))
            Infobox.AppendText(String.Format("+2 WIS score and Maximum for 1 hour. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            ' Burst is the thrown form, with a range of 20/60 and a 5ft radius at the point of
            ' impact. Its value equals the Super Contact value of the same stone in every gem.
            ' Here both are +2.
            Infobox.AppendText(String.Format("High Burst Potion of Understanding (Thrown 20/60, 5ft Radius)" & vbNewLine))
            ' Area entries end the effect with "for all in radius", even for the Gaseous cube,
            ' whose title gives a size in feet of cube rather than a radius. The shape and size of
            ' each area form appear only in the bracketed part of its title line.
            Infobox.AppendText(String.Format("+2 WIS score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            ' Gaseous covers a 15ft cube and carries the same value as Burst.
            Infobox.AppendText(String.Format("High Gaseous Potion of Understanding (15ft Cube)" & vbNewLine))
            ' The Gaseous effect line is the same text as the Burst line above. Only the title
            ' tells the two apart, so an edit to the area value has to be made on each of the
            ' three area lines separately.
            Infobox.AppendText(String.Format("+2 WIS score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            ' Aura is centred on the drinker with a 5ft radius. It also carries the Burst value,
            ' so all three plain area forms in a Stone branch agree.
            Infobox.AppendText(String.Format("High Aura Potion of Understanding (5ft Radius of Drinker)" & vbNewLine))
            ' Aura is the last entry in the Stone branch, so no separator is appended after it. A
            ' new entry added below Aura needs its own leading AppendText(vbNewLine) to keep the
            ' one-empty-line spacing between entries.
            Infobox.AppendText(String.Format("+2 WIS score and Maximum for 1 hour for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Amber-Rock") Then
            ' The Rock branch adds the three Super area forms. Each is one step weaker than, and
            ' larger than, its plain form: Super Burst has a 10ft radius, Super Gaseous a 25ft
            ' cube and Super Aura a 10ft radius. The nine-entry order after the drinkable is
            ' Contact, Super Contact, Burst, Super Burst, Gaseous, Super Gaseous, Aura, Super
            ' Aura. Worked from +8: Contact +6, Super Contact +4, Burst +4, Super Burst +2,
            ' Gaseous +4, Super Gaseous +2, Aura +4, Super Aura +2.
            Infobox.Text = String.Format("Very High Potion of Understanding" & vbNewLine)
            ' +8 is the largest WIS value in the table. It is four steps of 2 above nothing, which
            ' is the Shard +2 taken four times, and every other Rock entry counts down from it in
            ' steps of 2.
            Infobox.AppendText(String.Format("+8 WIS score and Maximum for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Understanding" & vbNewLine))
            ' Very High Contact at +6 equals the High drinkable value, one grade below this
            ' branch's +8. The ally clause is joined to the effect with a full stop, as in the
            ' Pebble and Stone Contact entries for WIS.
            Infobox.AppendText(String.Format("+6 WIS score and Maximum for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Understanding" & vbNewLine))
            ' Super Contact at +4 equals the Med drinkable value, two grades below +8. It keeps
            ' the same effect sentence and swaps only the number and the free-interaction tail.
            Infobox.AppendText(String.Format("+4 WIS score and Maximum for 1 hour. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Understanding (Thrown 20/60, 5ft Radius)" & vbNewLine))
            ' Burst carries the Super Contact value of the same stone, here +4. At Rock that is
            ' two grades below the drinkable, where at Stone the same rule gave +2.
            Infobox.AppendText(String.Format("+4 WIS score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            ' Each Super area entry sits one grade below its plain form. Here that is +4 down to
            ' +2, which is the Low value. It is the weakest entry a Rock branch shows.
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Understanding (Thrown 20/60, 10ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 WIS score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Understanding (15ft Cube)" & vbNewLine))
            ' Gaseous repeats the Burst value, +4. The three plain area forms in a Rock branch
            ' share one value, just as they do in a Stone branch.
            Infobox.AppendText(String.Format("+4 WIS score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            ' Super Gaseous widens the cube from 15ft to 25ft, and the value drops from +4 to +2.
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Understanding (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 WIS score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Understanding (5ft Radius of Drinker)" & vbNewLine))
            ' Aura at +4 matches Burst and Gaseous. It is followed by its Super form, so this
            ' branch places a separator after it, unlike the Stone branch, where Aura comes last.
            Infobox.AppendText(String.Format("+4 WIS score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            ' Super Aura doubles the Aura radius from 5ft to 10ft around the drinker, and the
            ' value drops from +4 to +2.
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Understanding (10ft Radius of Drinker)" & vbNewLine))
            ' Super Aura is the tenth and last entry, which leaves nine separators in a Rock
            ' branch. Its +2 is the Shard value, so the weakest Rock entry and the Low drinkable
            ' show the same number.
            Infobox.AppendText(String.Format("+2 WIS score and Maximum for 1 hour for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Amethyst-Shard") Then
            ' INT uses the same ladder as WIS: +2, +4, +6, +8 for Shard to Rock.
            Infobox.Text = String.Format("Low Potion of Thought" & vbNewLine)
            ' Shard branches hold the drinkable only: one Text assignment and one AppendText.
            ' Moving from a Rock item to a Shard item replaces the longer text with these two
            ' lines, because the Text assignment discards everything first.
            Infobox.AppendText(String.Format("+2 INT score and Maximum for 1 hour" & vbNewLine))
        ElseIf selected_item.Contains("Amethyst-Pebble") Then
            Infobox.Text = String.Format("Med Potion of Thought" & vbNewLine)
            ' +4 INT is Shard +2 plus one step of 2. Apart from the ability name and the potion
            ' name, this line is the same as the WIS Pebble line, so the two are kept in step by
            ' hand.
            Infobox.AppendText(String.Format("+4 INT score and Maximum for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Potion of Thought" & vbNewLine))
            ' Med Contact falls to +2 INT, the Low drinkable value. That is the same one-grade
            ' drop the WIS Pebble branch shows.
            Infobox.AppendText(String.Format("+2 INT score and Maximum for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Amethyst-Stone") Then
            ' The High INT entries follow the WIS Stone pattern. That gives +6 for the drinkable,
            ' +4 for Contact, and +2 for Super Contact and each area form.
            Infobox.Text = String.Format("High Potion of Thought" & vbNewLine)
            Infobox.AppendText(String.Format("+6 INT score and Maximum for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Thought" & vbNewLine))
            ' High Contact gives +4 INT, which equals the Med drinkable. Its ally clause is joined
            ' with a full stop on the effect line, so the entry stays two lines long.
            Infobox.AppendText(String.Format("+4 INT score and Maximum for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Potion of Thought" & vbNewLine))
            ' Super Contact at High reaches +2, the lowest INT value any entry shows. All three
            ' area forms below repeat this +2.
            Infobox.AppendText(String.Format("+2 INT score and Maximum for 1 hour. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Potion of Thought (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 INT score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Potion of Thought (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 INT score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Potion of Thought (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 INT score and Maximum for 1 hour for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Amethyst-Rock") Then
            ' The Very High INT entries follow the WIS Rock pattern. That gives +8 for the
            ' drinkable, +6 for Contact, +4 for Super Contact and plain area forms, and +2 for
            ' Super area forms.
            Infobox.Text = String.Format("Very High Potion of Thought" & vbNewLine)
            ' +8 INT heads the Very High branch. The nine entries that follow count down in steps
            ' of 2, in the order set out for WIS Rock.
            Infobox.AppendText(String.Format("+8 INT score and Maximum for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Thought" & vbNewLine))
            Infobox.AppendText(String.Format("+6 INT score and Maximum for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Thought" & vbNewLine))
            ' Super Contact at Very High shows +4 INT, which equals the Med drinkable. It is the
            ' value the plain area forms below repeat.
            Infobox.AppendText(String.Format("+4 INT score and Maximum for 1 hour. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Thought (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("+4 INT score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            ' Super Burst doubles the Burst radius in its title from 5ft to 10ft, while its value
            ' halves from +4 to +2. The range of 20/60 stays the same as for plain Burst.
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Thought (Thrown 20/60, 10ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 INT score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Thought (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("+4 INT score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Thought (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 INT score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Thought (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("+4 INT score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Thought (10ft Radius of Drinker)" & vbNewLine))
            ' This is the last INT entry, at +2. After it the chain moves to the next gem key, and
            ' no separator is written.
            Infobox.AppendText(String.Format("+2 INT score and Maximum for 1 hour for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Aquamarine-Shard") Then
            ' Vitality counts levels of Exhaustion removed, one per grade: Shard 1, Pebble 2,
            ' Stone 3, Rock 4. Only the drinkable entries add the disease and poison cure and the
            ' 24-hour Hit Die clause. Contact and area entries list Exhaustion alone.
            Infobox.Text = String.Format("Low Potion of Vitality" & vbNewLine)
            ' The drinkable effect is split over two AppendText calls, each ending with a comma
            ' and its own vbNewLine. That gives the Vitality drinkable three lines (title,
            ' exhaustion with cure, Hit Die clause), one more than most other drinkables.
            Infobox.AppendText(String.Format("Removes 1 level of Exhaustion, cures all diseases or poison," & vbNewLine))
            ' The Hit Die clause has no number in it and reads the same at every grade. Only the
            ' Exhaustion count on the line above changes from branch to branch.
            Infobox.AppendText(String.Format("For the next 24 hours, you regain the maximum HP for any Hit Die you spend," & vbNewLine))
        ElseIf selected_item.Contains("Aquamarine-Pebble") Then
            Infobox.Text = String.Format("Med Potion of Vitality" & vbNewLine)
            ' Med removes 2 levels, the Shard count of 1 plus one. The cure text after the count
            ' is copied unchanged from the Shard branch.
            Infobox.AppendText(String.Format("Removes 2 level of Exhaustion, cures all diseases or poison," & vbNewLine))
            Infobox.AppendText(String.Format("For the next 24 hours, you regain the maximum HP for any Hit Die you spend," & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Potion of Vitality" & vbNewLine))
            ' Med Contact removes 1 level, the Low count, without the cure or Hit Die lines that
            ' the drinkable carries.
            Infobox.AppendText(String.Format("Removes 1 level of Exhaustion. Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Aquamarine-Stone") Then
            ' At High, the drinkable removes 3 levels and Contact removes 2. Super Contact and
            ' every area form remove 1.
            Infobox.Text = String.Format("High Potion of Vitality" & vbNewLine)
            ' High removes 3 levels, and the next line again carries the 24-hour Hit Die clause.
            ' Together they make the three-line drinkable entry that opens each Vitality branch.
            Infobox.AppendText(String.Format("Removes 3 level of Exhaustion, cures all diseases or poison," & vbNewLine))
            Infobox.AppendText(String.Format("For the next 24 hours, you regain the maximum HP for any Hit Die you spend," & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Vitality" & vbNewLine))
            ' High Contact removes 2 levels, the Med drinkable count, and ends in the ally clause
            ' on the same line. It carries neither the cure clause nor the Hit Die clause.
            Infobox.AppendText(String.Format("Removes 2 level of Exhaustion. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Potion of Vitality" & vbNewLine))
            Infobox.AppendText(String.Format("Removes 1 level of Exhaustion. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Potion of Vitality (Thrown 20/60, 5ft Radius)" & vbNewLine))
            ' Area entries drop the ally clause and end with "for all in radius". At High each of
            ' them removes 1 level, the Shard count.
            Infobox.AppendText(String.Format("Removes 1 level of Exhaustion for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Potion of Vitality (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Removes 1 level of Exhaustion for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Potion of Vitality (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Removes 1 level of Exhaustion for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Aquamarine-Rock") Then
            ' At Very High, the drinkable removes 4 levels. Contact removes 3, Super Contact and
            ' plain area forms remove 2, and Super area forms remove 1.
            Infobox.Text = String.Format("Very High Potion of Vitality" & vbNewLine)
            ' Very High removes 4 levels, Shard's 1 plus three steps of one. This is the largest
            ' Exhaustion count in the table.
            Infobox.AppendText(String.Format("Removes 4 level of Exhaustion, cures all diseases or poison," & vbNewLine))
            Infobox.AppendText(String.Format("For the next 24 hours, you regain the maximum HP for any Hit Die you spend," & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Vitality" & vbNewLine))
            ' Very High Contact removes 3 levels, the High drinkable count, without the cure or
            ' Hit Die lines.
            Infobox.AppendText(String.Format("Removes 3 level of Exhaustion. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Vitality" & vbNewLine))
            ' Super Contact removes 2 levels here. That matches the Med drinkable count and the
            ' value of the plain area forms below.
            Infobox.AppendText(String.Format("Removes 2 level of Exhaustion. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Vitality (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("Removes 2 level of Exhaustion for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Vitality (Thrown 20/60, 10ft Radius)" & vbNewLine))
            ' Super Burst removes 1 level, one below the plain Burst's 2. Each Super area form at
            ' Rock lands on the Shard count.
            Infobox.AppendText(String.Format("Removes 1 level of Exhaustion for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Vitality (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Removes 2 level of Exhaustion for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Vitality (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Removes 1 level of Exhaustion for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Vitality (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Removes 2 level of Exhaustion for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Vitality (10ft Radius of Drinker)" & vbNewLine))
            ' Last Vitality entry, at 1 level. The chain continues with the DEX keys, and no
            ' separator follows.
            Infobox.AppendText(String.Format("Removes 1 level of Exhaustion for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Aventurine-Shard") Then
            ' DEX uses the same ladder as the other ability-score potions: +2, +4, +6, +8.
            Infobox.Text = String.Format("Low Potion of Quickness" & vbNewLine)
            ' DEX potions are titled Quickness. The effect names the ability by its three-letter
            ' form, so the ability can be found in the effect line but not in the title.
            Infobox.AppendText(String.Format("+2 DEX score and Maximum for 1 hour" & vbNewLine))
        ElseIf selected_item.Contains("Aventurine-Pebble") Then
            Infobox.Text = String.Format("Med Potion of Quickness" & vbNewLine)
            Infobox.AppendText(String.Format("+4 DEX score and Maximum for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Potion of Quickness" & vbNewLine))
            ' Med Contact at +2 DEX matches the Low drinkable. The full-stop join keeps the entry
            ' to two lines.
            Infobox.AppendText(String.Format("+2 DEX score and Maximum for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Aventurine-Stone") Then
            ' The High DEX entries give +6 for the drinkable, +4 for Contact, and +2 for Super
            ' Contact and each area form.
            Infobox.Text = String.Format("High Potion of Quickness" & vbNewLine)
            Infobox.AppendText(String.Format("+6 DEX score and Maximum for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Quickness" & vbNewLine))
            ' High Contact carries +4 DEX, the Med drinkable value, followed by the bonus-action
            ' tail.
            Infobox.AppendText(String.Format("+4 DEX score and Maximum for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Potion of Quickness" & vbNewLine))
            ' Super Contact falls to +2 DEX, the floor of the ladder. The three area forms below
            ' repeat it with "for all in radius" in place of the ally tail.
            Infobox.AppendText(String.Format("+2 DEX score and Maximum for 1 hour. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Potion of Quickness (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 DEX score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Potion of Quickness (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 DEX score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Potion of Quickness (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 DEX score and Maximum for 1 hour for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Aventurine-Rock") Then
            ' The Very High DEX entries give +8, +6 for Contact, +4 for Super Contact and plain
            ' area forms, and +2 for Super area forms.
            Infobox.Text = String.Format("Very High Potion of Quickness" & vbNewLine)
            ' +8 DEX tops the Very High branch. The entries below step down by 2, as in the other
            ' ability-score Rock branches.
            Infobox.AppendText(String.Format("+8 DEX score and Maximum for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Quickness" & vbNewLine))
            Infobox.AppendText(String.Format("+6 DEX score and Maximum for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Quickness" & vbNewLine))
            Infobox.AppendText(String.Format("+4 DEX score and Maximum for 1 hour. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Quickness (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("+4 DEX score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Quickness (Thrown 20/60, 10ft Radius)" & vbNewLine))
            ' Super Burst shows +2 DEX, one grade below Burst's +4. Its title alone records the
            ' 10ft radius.
            Infobox.AppendText(String.Format("+2 DEX score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Quickness (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("+4 DEX score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Quickness (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 DEX score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Quickness (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("+4 DEX score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Quickness (10ft Radius of Drinker)" & vbNewLine))
            ' Last DEX entry, +2 at a 10ft radius around the drinker. No separator follows it.
            Infobox.AppendText(String.Format("+2 DEX score and Maximum for 1 hour for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Azurite-Shard") Then
            ' CON uses the same ladder as the other ability-score potions: +2, +4, +6, +8.
            Infobox.Text = String.Format("Low Potion of Fortitude" & vbNewLine)
            ' CON potions are titled Fortitude. The effect line carries the ability code, CON,
            ' while the title does not.
            Infobox.AppendText(String.Format("+2 CON score and Maximum for 1 hour" & vbNewLine))
        ElseIf selected_item.Contains("Azurite-Pebble") Then
            Infobox.Text = String.Format("Med Potion of Fortitude" & vbNewLine)
            Infobox.AppendText(String.Format("+4 CON score and Maximum for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Potion of Fortitude" & vbNewLine))
            ' Med Contact shows +2 CON, the Low value, with the ally clause joined by a full stop.
            Infobox.AppendText(String.Format("+2 CON score and Maximum for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Azurite-Stone") Then
            ' The High CON entries give +6 for the drinkable, +4 for Contact, and +2 for Super
            ' Contact and each area form.
            Infobox.Text = String.Format("High Potion of Fortitude" & vbNewLine)
            Infobox.AppendText(String.Format("+6 CON score and Maximum for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Fortitude" & vbNewLine))
            Infobox.AppendText(String.Format("+4 CON score and Maximum for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Potion of Fortitude" & vbNewLine))
            ' High Super Contact shows +2 CON, the same as each of the three area entries that
            ' follow.
            Infobox.AppendText(String.Format("+2 CON score and Maximum for 1 hour. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Potion of Fortitude (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 CON score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Potion of Fortitude (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 CON score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Potion of Fortitude (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 CON score and Maximum for 1 hour for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Azurite-Rock") Then
            ' The Very High CON entries give +8, +6 for Contact, +4 for Super Contact and plain
            ' area forms, and +2 for Super area forms.
            Infobox.Text = String.Format("Very High Potion of Fortitude" & vbNewLine)
            ' +8 CON heads the Very High branch. Contact below is +6, one step of 2 lower.
            Infobox.AppendText(String.Format("+8 CON score and Maximum for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Fortitude" & vbNewLine))
            Infobox.AppendText(String.Format("+6 CON score and Maximum for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Fortitude" & vbNewLine))
            Infobox.AppendText(String.Format("+4 CON score and Maximum for 1 hour. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Fortitude (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("+4 CON score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Fortitude (Thrown 20/60, 10ft Radius)" & vbNewLine))
            ' Super Burst at +2 CON sits one grade under Burst's +4. The Super Gaseous and Super
            ' Aura entries below repeat it.
            Infobox.AppendText(String.Format("+2 CON score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Fortitude (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("+4 CON score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Fortitude (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 CON score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Fortitude (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("+4 CON score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Fortitude (10ft Radius of Drinker)" & vbNewLine))
            ' Final CON entry, at +2. The next key tested is the first Advantage key.
            Infobox.AppendText(String.Format("+2 CON score and Maximum for 1 hour for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Citrine-Shard") Then
            ' Advantage counts uses of advantage that can be spent within 1 hour: Shard 1, Pebble
            ' 2, Stone 3, Rock 4. Each use can go on a saving throw, an ability check or an attack
            ' roll.
            Infobox.Text = String.Format("Low Potion of Advantage" & vbNewLine)
            ' At Shard the count of 1 sits inside a fixed sentence, and the entry has no ally
            ' clause at all, so it is two lines long.
            Infobox.AppendText(String.Format("Advantage on 1 saving throw, ability check, or attack roll of your choice within 1 hour" & vbNewLine))
        ElseIf selected_item.Contains("Citrine-Pebble") Then
            Infobox.Text = String.Format("Med Potion of Advantage" & vbNewLine)
            ' Med gives 2 uses, one more than Shard. The rest of the sentence stays word for word
            ' the same, so only the digit changes between grades.
            Infobox.AppendText(String.Format("Advantage on 2 saving throw, ability check, or attack roll of your choice within 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Potion of Advantage" & vbNewLine))
            ' Med Contact gives 1 use, the Low count. The ally clause follows on the next line, so
            ' this Contact entry takes three lines where the WIS Contact entries take two.
            Infobox.AppendText(String.Format("Advantage on 1 saving throw, ability check, or attack roll of your choice within 1 hour" & vbNewLine))
            ' For Advantage, the ally clause sits on its own line under the effect instead of
            ' being joined to it with a full stop. A search for entries that mention ally use has
            ' to allow for both layouts.
            Infobox.AppendText(String.Format("Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Citrine-Stone") Then
            ' At High, the drinkable gives 3 uses and Contact gives 2. Super Contact and every
            ' area form give 1.
            Infobox.Text = String.Format("High Potion of Advantage" & vbNewLine)
            Infobox.AppendText(String.Format("Advantage on 3 saving throw, ability check, or attack roll of your choice within 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Advantage" & vbNewLine))
            ' High Contact gives 2 uses, the Med drinkable count. The bonus-action clause goes on
            ' its own line below.
            Infobox.AppendText(String.Format("Advantage on 2 saving throw, ability check, or attack roll of your choice within 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format("Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Potion of Advantage" & vbNewLine))
            ' Super Contact drops to 1 use. The free-interaction clause is likewise written on a
            ' separate line.
            Infobox.AppendText(String.Format("Advantage on 1 saving throw, ability check, or attack roll of your choice within 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format("Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Potion of Advantage (Thrown 20/60, 5ft Radius)" & vbNewLine))
            ' Area entries add "for all in radius" to the end of the use sentence and carry no
            ' ally line, so each stays two lines long.
            Infobox.AppendText(String.Format("Advantage on 1 saving throw, ability check, or attack roll of your choice within 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Potion of Advantage (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Advantage on 1 saving throw, ability check, or attack roll of your choice within 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Potion of Advantage (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Advantage on 1 saving throw, ability check, or attack roll of your choice within 1 hour all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Citrine-Rock") Then
            ' At Very High, the drinkable gives 4 uses. Contact gives 3, Super Contact and plain
            ' area forms give 2, and Super area forms give 1.
            Infobox.Text = String.Format("Very High Potion of Advantage" & vbNewLine)
            ' Very High gives 4 uses, the largest Advantage count. The Contact entry below gives
            ' 3.
            Infobox.AppendText(String.Format("Advantage on 4 saving throw, ability check, or attack roll of your choice within 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Advantage" & vbNewLine))
            Infobox.AppendText(String.Format("Advantage on 3 saving throw, ability check, or attack roll of your choice within 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format("Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Advantage" & vbNewLine))
            ' Super Contact gives 2 uses. The plain area forms below repeat this count.
            Infobox.AppendText(String.Format("Advantage on 2 saving throw, ability check, or attack roll of your choice within 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format("Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Advantage (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("Advantage on 2 saving throw, ability check, or attack roll of your choice within 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Advantage (Thrown 20/60, 10ft Radius)" & vbNewLine))
            ' Super Burst gives 1 use, one below Burst's 2, with a 10ft radius.
            Infobox.AppendText(String.Format("Advantage on 1 saving throw, ability check, or attack roll of your choice within 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Advantage (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Advantage on 2 saving throw, ability check, or attack roll of your choice within 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Advantage (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Advantage on 1 saving throw, ability check, or attack roll of your choice within 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Advantage (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Advantage on 2 saving throw, ability check, or attack roll of your choice within 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Advantage (10ft Radius of Drinker)" & vbNewLine))
            ' Last Advantage entry, 1 use in a 10ft radius around the drinker. No separator
            ' follows.
            Infobox.AppendText(String.Format("Advantage on 1 saving throw, ability check, or attack roll of your choice within 1 hour for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Diamond-Shard") Then
            ' Invulnerability always grants resistance to all damage for 1 minute. Each grade
            ' above Low adds one chosen immunity: Med 1, High 2, Very High 3. Stepping an entry
            ' down a grade removes one immunity. At zero, only the resistance remains.
            Infobox.Text = String.Format("Low Potion of Invulnerability" & vbNewLine)
            ' Low gives resistance only, with no immunity clause. Higher grades insert ", and N
            ' choice of immunity" before "for 1 minute".
            Infobox.AppendText(String.Format("Resistance to all damage for 1 minute" & vbNewLine))
        ElseIf selected_item.Contains("Diamond-Pebble") Then
            Infobox.Text = String.Format("Med Potion of Invulnerability" & vbNewLine)
            ' Med adds 1 immunity. The rest of the sentence matches the Low text, so the grade
            ' shows only in the inserted clause.
            Infobox.AppendText(String.Format("Resistance to all damage, and 1 choice of immunity for 1 minute" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Potion of Invulnerability" & vbNewLine))
            ' Med Contact carries the Low effect, which is resistance with no immunity.
            Infobox.AppendText(String.Format("Resistance to all damage for 1 minute. Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Diamond-Stone") Then
            ' At High, the drinkable gives 2 immunities and Contact gives 1. Super Contact and
            ' every area form drop to resistance only.
            Infobox.Text = String.Format("High Potion of Invulnerability" & vbNewLine)
            ' High gives 2 immunities. The Contact entry below drops to 1, the Med drinkable
            ' count.
            Infobox.AppendText(String.Format("Resistance to all damage, and 2 choice of immunity for 1 minute" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Invulnerability" & vbNewLine))
            ' High Contact puts its ally clause on the next line, while High Super Contact below
            ' joins its clause with a full stop. Both layouts occur within this one branch.
            Infobox.AppendText(String.Format("Resistance to all damage, and 1 choice of immunity for 1 minute" & vbNewLine))
            Infobox.AppendText(String.Format("Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Potion of Invulnerability" & vbNewLine))
            ' Super Contact at High is resistance only, the Low text followed by the
            ' free-interaction tail on the same line.
            Infobox.AppendText(String.Format("Resistance to all damage for 1 minute. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Potion of Invulnerability (Thrown 20/60, 5ft Radius)" & vbNewLine))
            ' Burst at High is resistance only, followed by "for all in radius". The Gaseous and
            ' Aura entries below match it.
            Infobox.AppendText(String.Format("Resistance to all damage for 1 minute for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Potion of Invulnerability (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Resistance to all damage for 1 minute for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Potion of Invulnerability (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Resistance to all damage for 1 minute for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Diamond-Rock") Then
            ' At Very High, the drinkable gives 3 immunities. Contact gives 2, and Super Contact
            ' and plain area forms give 1. Super area forms give resistance only.
            Infobox.Text = String.Format("Very High Potion of Invulnerability" & vbNewLine)
            ' Very High gives 3 immunities, the most in the table. Each entry below holds one
            ' fewer immunity per grade it sits down.
            Infobox.AppendText(String.Format("Resistance to all damage, and 3 choice of immunity for 1 minute" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Invulnerability" & vbNewLine))
            ' Very High Contact gives 2 immunities and puts the ally clause on its own line, as
            ' High Contact does.
            Infobox.AppendText(String.Format("Resistance to all damage, and 2 choice of immunity for 1 minute" & vbNewLine))
            Infobox.AppendText(String.Format("Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Invulnerability" & vbNewLine))
            ' Super Contact keeps 1 immunity here, and its free-interaction clause also goes on a
            ' separate line.
            Infobox.AppendText(String.Format("Resistance to all damage, and 1 choice of immunity for 1 minute" & vbNewLine))
            Infobox.AppendText(String.Format("Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Invulnerability (Thrown 20/60, 5ft Radius)" & vbNewLine))
            ' Plain Burst at Very High keeps 1 immunity for all in radius. Gaseous and Aura below
            ' match it.
            Infobox.AppendText(String.Format("Resistance to all damage, and 1 choice of immunity for 1 minute for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Invulnerability (Thrown 20/60, 10ft Radius)" & vbNewLine))
            ' Super Burst drops to resistance only, one grade under Burst's single immunity.
            Infobox.AppendText(String.Format("Resistance to all damage for 1 minute for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Invulnerability (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Resistance to all damage, and 1 choice of immunity for 1 minute for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Invulnerability (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Resistance to all damage for 1 minute for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Invulnerability (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Resistance to all damage, and 1 choice of immunity for 1 minute for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Invulnerability (10ft Radius of Drinker)" & vbNewLine))
            ' Last Invulnerability entry, resistance only in a 10ft radius. No separator follows.
            Infobox.AppendText(String.Format("Resistance to all damage for 1 minute for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Emerald-Shard") Then
            ' Yore sends the target back in time by a span that depends on grade: 6 seconds, 1
            ' minute, 1 hour, 24 hours. The steps between rungs are ×10, ×60 and ×24, so a
            ' variant's span comes from moving down this list, not from dividing by a fixed
            ' factor.
            Infobox.Text = String.Format("Low Potion of Yore" & vbNewLine)
            ' Low sends the drinker back 6 seconds. The list of what resets (HP, conditions, spell
            ' slots and class resources) is repeated word for word in every Yore entry.
            Infobox.AppendText(String.Format("Sent back 6 seconds in space and time, resetting HP, conditions, spell slots and class resources" & vbNewLine))
        ElseIf selected_item.Contains("Emerald-Pebble") Then
            Infobox.Text = String.Format("Med Potion of Yore" & vbNewLine)
            ' Med goes back 1 minute, ten times the Low span.
            Infobox.AppendText(String.Format("Sent back 1 minute in space and time, resetting HP, conditions, spell slots and class resources" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Potion of Yore" & vbNewLine))
            ' Med Contact uses the Low span, 6 seconds.
            Infobox.AppendText(String.Format("Sent back 6 seconds in space and time, resetting HP, conditions, spell slots and class resources" & vbNewLine))
            ' Yore puts the ally clause on its own line, as Advantage does, so this Contact entry
            ' is three lines long.
            Infobox.AppendText(String.Format("Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Emerald-Stone") Then
            ' At High, the drinkable goes back 1 hour and Contact 1 minute. Super Contact and
            ' every area form go back 6 seconds.
            Infobox.Text = String.Format("High Potion of Yore" & vbNewLine)
            ' High goes back 1 hour, sixty times the Med span. High Contact below uses the Med
            ' span, 1 minute.
            Infobox.AppendText(String.Format("Sent back 1 hour in space and time, resetting HP, conditions, spell slots and class resources" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Yore" & vbNewLine))
            Infobox.AppendText(String.Format("Sent back 1 minute in space and time, resetting HP, conditions, spell slots and class resources" & vbNewLine))
            Infobox.AppendText(String.Format("Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Potion of Yore" & vbNewLine))
            ' Super Contact at High goes back 6 seconds, the Low span, with the free-interaction
            ' line below it.
            Infobox.AppendText(String.Format("Sent back 6 seconds in space and time, resetting HP, conditions, spell slots and class resources" & vbNewLine))
            Infobox.AppendText(String.Format("Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Potion of Yore (Thrown 20/60, 5ft Radius)" & vbNewLine))
            ' Area entries at High go back 6 seconds and add "for all in radius" to the end of the
            ' reset list.
            Infobox.AppendText(String.Format("Sent back 6 seconds in space and time, resetting HP, conditions, spell slots and class resources for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Potion of Yore (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Sent back 6 seconds in space and time, resetting HP, conditions, spell slots and class resources for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Potion of Yore (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Sent back 6 seconds in space and time, resetting HP, conditions, spell slots and class resources for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Emerald-Rock") Then
            ' At Very High, the drinkable goes back 24 hours. Contact goes back 1 hour, Super
            ' Contact and plain area forms 1 minute, and Super area forms 6 seconds.
            Infobox.Text = String.Format("Very High Potion of Yore" & vbNewLine)
            ' Very High goes back 24 hours, twenty-four times the High span, and is the longest
            ' span in the table.
            Infobox.AppendText(String.Format("Sent back 24 hours in space and time, resetting HP, conditions, spell slots and class resources" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Yore" & vbNewLine))
            ' Very High Contact goes back 1 hour, the High drinkable span.
            Infobox.AppendText(String.Format("Sent back 1 hour in space and time, resetting HP, conditions, spell slots and class resources" & vbNewLine))
            Infobox.AppendText(String.Format("Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Yore" & vbNewLine))
            ' Super Contact goes back 1 minute, the Med span, with its free-interaction clause on
            ' the next line.
            Infobox.AppendText(String.Format("Sent back 1 minute in space and time, resetting HP, conditions, spell slots and class resources" & vbNewLine))
            Infobox.AppendText(String.Format("Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Yore (Thrown 20/60, 5ft Radius)" & vbNewLine))
            ' Plain Burst at Very High goes back 1 minute, matching Super Contact.
            Infobox.AppendText(String.Format("Sent back 1 minute in space and time, resetting HP, conditions, spell slots and class resources for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Yore (Thrown 20/60, 10ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("Sent back 6 seconds in space and time, resetting HP, conditions, spell slots and class resources for 1 minute for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Yore (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Sent back 1 minute in space and time, resetting HP, conditions, spell slots and class resources for 1 minute for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Yore (25ft Cube)" & vbNewLine))
            ' Super Gaseous goes back 6 seconds, one rung below Gaseous's 1 minute.
            Infobox.AppendText(String.Format("Sent back 6 seconds in space and time, resetting HP, conditions, spell slots and class resources for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Yore (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Sent back 1 minute in space and time, resetting HP, conditions, spell slots and class resources for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Yore (10ft Radius of Drinker)" & vbNewLine))
            ' Last Yore entry, 6 seconds in a 10ft radius around the drinker. No separator
            ' follows.
            Infobox.AppendText(String.Format("Sent back 6 seconds in space and time, resetting HP, conditions, spell slots and class resources for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Fluorite-Shard") Then
            ' Wrath grants RAGE for 1 minute at every grade. Only the bonus melee damage climbs,
            ' by 2 per grade: +2, +4, +6, +8. This matches the ability-score ladder.
            Infobox.Text = String.Format("Low Potion of Wrath" & vbNewLine)
            ' RAGE and its 1-minute length are fixed text. Only the bonus-damage number changes
            ' from grade to grade.
            Infobox.AppendText(String.Format("Gain the effects of RAGE for 1 minute, dealing +2 bonus melee damage" & vbNewLine))
        ElseIf selected_item.Contains("Fluorite-Pebble") Then
            Infobox.Text = String.Format("Med Potion of Wrath" & vbNewLine)
            Infobox.AppendText(String.Format("Gain the effects of RAGE for 1 minute, dealing +4 bonus melee damage" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Potion of Wrath" & vbNewLine))
            ' Med Contact deals +2, the Low bonus, with the ally clause joined by a full stop.
            Infobox.AppendText(String.Format("Gain the effects of RAGE for 1 minute, dealing +2 bonus melee damage. Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Fluorite-Stone") Then
            ' At High, the drinkable gives +6 damage and Contact +4. Super Contact and every area
            ' form give +2.
            Infobox.Text = String.Format("High Potion of Wrath" & vbNewLine)
            ' High deals +6 bonus melee damage. The Contact entry below deals +4.
            Infobox.AppendText(String.Format("Gain the effects of RAGE for 1 minute, dealing +6 bonus melee damage" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Wrath" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of RAGE for 1 minute, dealing +4 bonus melee damage. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Potion of Wrath" & vbNewLine))
            ' Super Contact at High deals +2, as do the three area entries after it.
            Infobox.AppendText(String.Format("Gain the effects of RAGE for 1 minute, dealing +2 bonus melee damage. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Potion of Wrath (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of RAGE for 1 minute, dealing +2 bonus melee damage for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Potion of Wrath (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of RAGE for 1 minute, dealing +2 bonus melee damage for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Potion of Wrath (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of RAGE for 1 minute, dealing +2 bonus melee damage for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Fluorite-Rock") Then
            ' At Very High, the drinkable gives +8. Contact gives +6, Super Contact and plain area
            ' forms +4, and Super area forms +2.
            Infobox.Text = String.Format("Very High Potion of Wrath" & vbNewLine)
            ' Very High deals +8, the largest bonus in the Wrath branches.
            Infobox.AppendText(String.Format("Gain the effects of RAGE for 1 minute, dealing +8 bonus melee damage" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Wrath" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of RAGE for 1 minute, dealing +6 bonus melee damage. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Wrath" & vbNewLine))
            ' Super Contact deals +4, the Med value, which the plain area forms below repeat.
            Infobox.AppendText(String.Format("Gain the effects of RAGE for 1 minute, dealing +4 bonus melee damage. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Wrath (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of RAGE for 1 minute, dealing +4 bonus melee damage for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Wrath (Thrown 20/60, 10ft Radius)" & vbNewLine))
            ' Super Burst deals +2, one step of 2 below Burst's +4.
            Infobox.AppendText(String.Format("Gain the effects of RAGE for 1 minute, dealing +2 bonus melee damage for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Wrath (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of RAGE for 1 minute, dealing +4 bonus melee damage for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Wrath (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of RAGE for 1 minute, dealing +2 bonus melee damage for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Wrath (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of RAGE for 1 minute, dealing +4 bonus melee damage for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Wrath (10ft Radius of Drinker)" & vbNewLine))
            ' Last Wrath entry, +2 in a 10ft radius. No separator follows.
            Infobox.AppendText(String.Format("Gain the effects of RAGE for 1 minute, dealing +2 bonus melee damage for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Garnet-Shard") Then
            ' Mind Control climbs a ladder of three spells: Dominate Beast at Low, Dominate Person
            ' at Med and Dominate Monster at High. The 1-hour duration and DC 15 stay fixed across
            ' grades. A variant one grade down moves one spell down this list.
            Infobox.Text = String.Format("Low Potion of Mind Control" & vbNewLine)
            ' Low casts Dominate Beast. The duration, the DC, "no concentration" and the
            ' end-of-next-turn window are fixed text that repeats in every Mind Control entry.
            Infobox.AppendText(String.Format("You can cast Dominate Beast for 1 hour (DC 15, no concentration) until the end of your next turn." & vbNewLine))
        ElseIf selected_item.Contains("Garnet-Pebble") Then
            Infobox.Text = String.Format("Med Potion of Mind Control" & vbNewLine)
            ' Med casts Dominate Person, the middle rung of the three spells.
            Infobox.AppendText(String.Format("You can cast Dominate Person for 1 hour (DC 15, no concentration) until the end of your next turn." & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Potion of Mind Control" & vbNewLine))
            ' Med Contact uses the Low spell, Dominate Beast.
            Infobox.AppendText(String.Format("You can cast Dominate Beast for 1 hour (DC 15, no concentration) until the end of your next turn." & vbNewLine))
            ' The ally clause sits on its own line here, as it does for Advantage and Yore.
            Infobox.AppendText(String.Format("Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Garnet-Stone") Then
            ' At High, the drinkable casts Monster and Contact casts Person. Super Contact and
            ' every area form cast Beast.
            Infobox.Text = String.Format("High Potion of Mind Control" & vbNewLine)
            ' High casts Dominate Monster, the top rung. Contact below steps down to Person.
            Infobox.AppendText(String.Format("You can cast Dominate Monster for 1 hour (DC 15, no concentration) until the end of your next turn." & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Mind Control" & vbNewLine))
            Infobox.AppendText(String.Format("You can cast Dominate Person for 1 hour (DC 15, no concentration) until the end of your next turn." & vbNewLine))
            Infobox.AppendText(String.Format("Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Potion of Mind Control" & vbNewLine))
            ' Super Contact at High casts Dominate Beast, the bottom rung, with the
            ' free-interaction line below it.
            Infobox.AppendText(String.Format("You can cast Dominate Beast for 1 hour (DC 15, no concentration) until the end of your next turn." & vbNewLine))
            Infobox.AppendText(String.Format("Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Potion of Mind Control (Thrown 20/60, 5ft Radius)" & vbNewLine))
            ' Mind Control area entries change the subject to "Everyone in radius" and end with
            ' "their next turn", rather than adding "for all in radius". A search for that phrase
            ' does not find them.
            Infobox.AppendText(String.Format("Everyone in radius can cast Dominate Beast for 1 hour (DC 15, no concentration) until the end of their next turn" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Potion of Mind Control (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Everyone in radius can cast Dominate Beast for 1 hour (DC 15, no concentration) until the end of their next turn" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Potion of Mind Control (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Everyone in radius can cast Dominate Beast for 1 hour (DC 15, no concentration) until the end of their next turn" & vbNewLine))
        ElseIf selected_item.Contains("Garnet-Rock") Then
            Infobox.Text = String.Format("Very High Potion of Mind Control" & vbNewLine)
            ' The Very High drinkable stays on Dominate Monster, the top rung, and marks the DC
            ' with disadvantage. That added wording is what sets this grade apart from High in the
            ' text.
            Infobox.AppendText(String.Format("You can cast Dominate Monster for 1 hour (DC 15 w/ Disadvantage, no concentration) until the end of your next turn" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Mind Control" & vbNewLine))
            ' The spell ladder has only three rungs, so Very High Contact stays at Monster. Super
            ' Contact and plain area forms use Person, and Super area forms use Beast.
            Infobox.AppendText(String.Format("You can cast Dominate Monster for 1 hour (DC 15, no concentration) until the end of your next turn" & vbNewLine))
            Infobox.AppendText(String.Format("Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Mind Control" & vbNewLine))
            ' Super Contact casts Dominate Person. Plain Burst, Gaseous and Aura below also cast
            ' Person.
            Infobox.AppendText(String.Format("You can cast Dominate Person for 1 hour (DC 15, no concentration) until the end of your next turn" & vbNewLine))
            Infobox.AppendText(String.Format("Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Mind Control (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("Everyone in radius can cast Dominate Person for 1 hour (DC 15, no concentration) until the end of their next turn" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Mind Control (Thrown 20/60, 10ft Radius)" & vbNewLine))
            ' Super Burst casts Dominate Beast, one rung under Burst's Person.
            Infobox.AppendText(String.Format("Everyone in radius can cast Dominate Beast for 1 hour (DC 15, no concentration) until the end of their next turn" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Mind Control (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Everyone in radius can cast Dominate Person for 1 hour (DC 15, no concentration) until the end of their next turn" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Mind Control (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Everyone in radius can cast Dominate Beast for 1 hour (DC 15, no concentration) until the end of their next turn" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Mind Control (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Everyone in radius can cast Dominate Person for 1 hour (DC 15, no concentration) until the end of their next turn" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Mind Control (10ft Radius of Drinker)" & vbNewLine))
            ' Last Mind Control entry, Beast for everyone in a 10ft radius. No separator follows.
            Infobox.AppendText(String.Format("Everyone in radius can cast Dominate Beast for 1 hour (DC 15, no concentration) until the end of their next turn" & vbNewLine))
        ElseIf selected_item.Contains("Jade-Shard") Then
            ' Speed grants HASTE for 1 minute without concentration. Low is plain HASTE. Higher
            ' grades replace its extra action with a count of additional actions: Med 2, High 3,
            ' Very High 4. Plain HASTE is the lowest rung any variant falls to.
            Infobox.Text = String.Format("Low Potion of Speed" & vbNewLine)
            ' Low is plain HASTE with "no concentration" in brackets. Higher grades insert a count
            ' of additional actions before the bracket.
            Infobox.AppendText(String.Format("Gain the effects of HASTE for 1 minute (no concentration)" & vbNewLine))
        ElseIf selected_item.Contains("Jade-Pebble") Then
            Infobox.Text = String.Format("Med Potion of Speed" & vbNewLine)
            ' Med gives 2 additional actions. The word "instead" marks that these take the place
            ' of the extra action plain HASTE gives.
            Infobox.AppendText(String.Format("Gain the effects of HASTE for 1 minute with 2 additional actions instead (no concentration)" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Potion of Speed" & vbNewLine))
            ' Med Contact gets the Low effect, plain HASTE.
            Infobox.AppendText(String.Format("Gain the effects of HASTE for 1 minute (no concentration). Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Jade-Stone") Then
            ' At High, the drinkable gives 3 additional actions and Contact gives 2. Super Contact
            ' and every area form get plain HASTE.
            Infobox.Text = String.Format("High Potion of Speed" & vbNewLine)
            ' High gives 3 additional actions. The Contact entry below gives 2, the Med count.
            Infobox.AppendText(String.Format("Gain the effects of HASTE for 1 minute with 3 additional actions instead (no concentration)" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Speed" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of HASTE for 1 minute with 2 additional actions instead (no concentration). Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Potion of Speed" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of HASTE for 1 minute (no concentration). Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Potion of Speed (Thrown 20/60, 5ft Radius)" & vbNewLine))
            ' Speed area entries put "for all in radius" before "(no concentration)", not at the
            ' end of the line. Heroism lines place the phrase after the bracket.
            Infobox.AppendText(String.Format("Gain the effects of HASTE for 1 minute for all in radius (no concentration)" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Potion of Speed (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of HASTE for 1 minute for all in radius (no concentration)" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Potion of Speed (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of HASTE for 1 minute for all in radius (no concentration)" & vbNewLine))
        ElseIf selected_item.Contains("Jade-Rock") Then
            ' At Very High, the drinkable gives 4 additional actions. Contact gives 3, and Super
            ' Contact and plain area forms give 2. Super area forms get plain HASTE.
            Infobox.Text = String.Format("Very High Potion of Speed" & vbNewLine)
            ' Very High gives 4 additional actions, the largest count in the Speed branches.
            Infobox.AppendText(String.Format("Gain the effects of HASTE for 1 minute with 4 additional actions instead (no concentration)" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Speed" & vbNewLine))
            ' Very High Contact gives 3, the High drinkable count, joined to the ally clause with
            ' a full stop.
            Infobox.AppendText(String.Format("Gain the effects of HASTE for 1 minute with 3 additional actions instead (no concentration). Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Speed" & vbNewLine))
            ' Super Contact gives 2 additional actions, which the plain area forms below repeat.
            Infobox.AppendText(String.Format("Gain the effects of HASTE for 1 minute with 2 additional action instead (no concentration). Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Speed (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of HASTE for 1 minute with 2 additional action instead for all in radius (no concentration)" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Speed (Thrown 20/60, 10ft Radius)" & vbNewLine))
            ' Super Burst falls back to plain HASTE, one grade under Burst's 2 actions.
            Infobox.AppendText(String.Format("Gain the effects of HASTE for 1 minute for all in radius (no concentration)" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Speed (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of HASTE for 1 minute with 2 additional action instead for all in radius (no concentration)" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Speed (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of HASTE for 1 minute for all in radius (no concentration)" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Speed (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of HASTE for 1 minute with 2 additional action instead for all in radius (no concentration)" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Speed (10ft Radius of Drinker)" & vbNewLine))
            ' Last Speed entry, plain HASTE in a 10ft radius. No separator follows.
            Infobox.AppendText(String.Format("Gain the effects of HASTE for 1 minute for all in radius (no concentration)" & vbNewLine))
        ElseIf selected_item.Contains("Jasper-Shard") Then
            ' STR uses the same ladder as the other ability-score potions: +2, +4, +6, +8.
            Infobox.Text = String.Format("Low Potion of Strength" & vbNewLine)
            ' STR potions are titled Strength. This is the only ability-score gem whose potion
            ' name matches its ability.
            Infobox.AppendText(String.Format("+2 STR score and Maximum for 1 hour" & vbNewLine))
        ElseIf selected_item.Contains("Jasper-Pebble") Then
            Infobox.Text = String.Format("Med Potion of Strength" & vbNewLine)
            Infobox.AppendText(String.Format("+4 STR score and Maximum for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Potion of Strength" & vbNewLine))
            ' Med Contact gives +2 STR, the Low value, with the ally clause on the same line.
            Infobox.AppendText(String.Format("+2 STR score and Maximum for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Jasper-Stone") Then
            ' The High STR entries give +6 for the drinkable, +4 for Contact, and +2 for Super
            ' Contact and each area form.
            Infobox.Text = String.Format("High Potion of Strength" & vbNewLine)
            Infobox.AppendText(String.Format("+6 STR score and Maximum for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Strength" & vbNewLine))
            Infobox.AppendText(String.Format("+4 STR score and Maximum for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Potion of Strength" & vbNewLine))
            ' High Super Contact gives +2 STR, as do the three area entries after it.
            Infobox.AppendText(String.Format("+2 STR score and Maximum for 1 hour. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Potion of Strength (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 STR score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Potion of Strength (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 STR score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Potion of Strength (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 STR score and Maximum for 1 hour for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Jasper-Rock") Then
            ' The Very High STR entries give +8, +6 for Contact, +4 for Super Contact and plain
            ' area forms, and +2 for Super area forms.
            Infobox.Text = String.Format("Very High Potion of Strength" & vbNewLine)
            ' +8 STR heads the Very High branch, stepping down by 2 through the entries below.
            Infobox.AppendText(String.Format("+8 STR score and Maximum for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Strength" & vbNewLine))
            Infobox.AppendText(String.Format("+6 STR score and Maximum for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Strength" & vbNewLine))
            Infobox.AppendText(String.Format("+4 STR score and Maximum for 1 hour. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Strength (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("+4 STR score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Strength (Thrown 20/60, 10ft Radius)" & vbNewLine))
            ' Super Burst gives +2 STR, one grade below Burst's +4.
            Infobox.AppendText(String.Format("+2 STR score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Strength (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("+4 STR score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Strength (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 STR score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Strength (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("+4 STR score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Strength (10ft Radius of Drinker)" & vbNewLine))
            ' Last Strength entry, at +2. No separator follows.
            Infobox.AppendText(String.Format("+2 STR score and Maximum for 1 hour for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Opal-Shard") Then
            ' Sharpness is applied to weapons or 5 pieces of ammunition over 1 minute, and it
            ' lasts 1 hour at every grade. The attack and damage bonus climbs by 1 per grade, not
            ' 2: +1, +2, +3, +4.
            Infobox.Text = String.Format("Low Potion of Sharpness" & vbNewLine)
            ' The 1-minute application time, the 5 ammunition and the 1-hour duration are fixed
            ' text. Only the attack and damage bonus changes between grades.
            Infobox.AppendText(String.Format("1 minute to apply to weapons or 5 ammo, +1 to attack and damage rolls for 1 hour" & vbNewLine))
        ElseIf selected_item.Contains("Opal-Pebble") Then
            Infobox.Text = String.Format("Med Potion of Sharpness" & vbNewLine)
            Infobox.AppendText(String.Format("1 minute to apply to weapons or 5 ammo, +2 to attack and damage rolls for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Potion of Sharpness" & vbNewLine))
            ' Med Contact gives +1, the Low bonus, with the ally clause joined by a full stop.
            Infobox.AppendText(String.Format("1 minute to apply to weapons or 5 ammo, +1 to attack and damage rolls for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Opal-Stone") Then
            ' At High, the drinkable gives +3 and Contact +2. Super Contact and every area form
            ' give +1.
            Infobox.Text = String.Format("High Potion of Sharpness" & vbNewLine)
            ' High gives +3. The Contact entry below gives +2.
            Infobox.AppendText(String.Format("1 minute to apply to weapons or 5 ammo, +3 to attack and damage rolls for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Sharpness" & vbNewLine))
            Infobox.AppendText(String.Format("1 minute to apply to weapons or 5 ammo, +2 to attack and damage rolls for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Potion of Sharpness" & vbNewLine))
            ' Super Contact at High gives +1, as do the three area entries after it.
            Infobox.AppendText(String.Format("1 minute to apply to weapons or 5 ammo, +1 to attack and damage rolls for 1 hour. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Potion of Sharpness (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("1 minute to apply to weapons or 5 ammo, +1 to attack and damage rolls for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Potion of Sharpness (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("1 minute to apply to weapons or 5 ammo, +1 to attack and damage rolls for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Potion of Sharpness (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("1 minute to apply to weapons or 5 ammo, +1 to attack and damage rolls for 1 hour for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Opal-Rock") Then
            ' At Very High, the drinkable gives +4. Contact gives +3, Super Contact and plain area
            ' forms +2, and Super area forms +1.
            Infobox.Text = String.Format("Very High Potion of Sharpness" & vbNewLine)
            ' Very High gives +4, the largest Sharpness bonus.
            Infobox.AppendText(String.Format("1 minute to apply to weapons or 5 ammo, +4 to attack and damage rolls for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Sharpness" & vbNewLine))
            Infobox.AppendText(String.Format("1 minute to apply to weapons or 5 ammo, +3 to attack and damage rolls for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Sharpness" & vbNewLine))
            ' Super Contact gives +2, matching the plain area forms below.
            Infobox.AppendText(String.Format("1 minute to apply to weapons or 5 ammo, +2 to attack and damage rolls for 1 hour. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Sharpness (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("1 minute to apply to weapons or 5 ammo, +2 to attack and damage rolls for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Sharpness (Thrown 20/60, 10ft Radius)" & vbNewLine))
            ' Super Burst gives +1, one below Burst's +2.
            Infobox.AppendText(String.Format("1 minute to apply to weapons or 5 ammo, +1 to attack and damage rolls for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Sharpness (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("1 minute to apply to weapons or 5 ammo, +2 to attack and damage rolls for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Sharpness (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("1 minute to apply to weapons or 5 ammo, +1 to attack and damage rolls for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Sharpness (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("1 minute to apply to weapons or 5 ammo, +2 to attack and damage rolls for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Sharpness (10ft Radius of Drinker)" & vbNewLine))
            ' Last Sharpness entry, +1 in a 10ft radius. No separator follows.
            Infobox.AppendText(String.Format("1 minute to apply to weapons or 5 ammo, +1 to attack and damage rolls for 1 hour for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Pearl-Shard") Then
            ' Power makes the first qualifying spell cast within 1 minute deal maximum damage. The
            ' highest spell level that qualifies rises by two levels per grade: 2nd, 4th, 6th,
            ' 8th. A variant one grade down lowers the cap by two levels.
            Infobox.Text = String.Format("Low Potion of Power" & vbNewLine)
            ' The spell-level cap is written as an ordinal (2nd, 4th, 6th, 8th), so changing a cap
            ' means changing its suffix too, not just the digit.
            Infobox.AppendText(String.Format("First spell up to 2nd level casted within 1 minute does MAX damage" & vbNewLine))
        ElseIf selected_item.Contains("Pearl-Pebble") Then
            Infobox.Text = String.Format("Med Potion of Power" & vbNewLine)
            ' Med caps at 4th level, two levels above Low.
            Infobox.AppendText(String.Format("First spell up to 4th level casted within 1 minute does MAX damage" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Potion of Power" & vbNewLine))
            ' Med Contact caps at 2nd level, the Low cap, with the ally clause on the same line.
            Infobox.AppendText(String.Format("First spell up to 2nd level casted within 1 minute does MAX damage. Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Pearl-Stone") Then
            ' At High, the drinkable covers spells up to 6th level and Contact up to 4th. Super
            ' Contact and every area form cover up to 2nd.
            Infobox.Text = String.Format("High Potion of Power" & vbNewLine)
            ' High caps at 6th level. Contact below caps at 4th.
            Infobox.AppendText(String.Format("First spell up to 6th level casted within 1 minute does MAX damage" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Power" & vbNewLine))
            Infobox.AppendText(String.Format("First spell up to 4th level casted within 1 minute does MAX damage. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Potion of Power" & vbNewLine))
            ' Super Contact at High caps at 2nd level, as do the three area entries after it.
            Infobox.AppendText(String.Format("First spell up to 2nd level casted within 1 minute does MAX damage. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Potion of Power (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("First spell up to 2nd level casted within 1 minute does MAX damage for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Potion of Power (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("First spell up to 2nd level casted within 1 minute does MAX damage for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Potion of Power (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("First spell up to 2nd level casted within 1 minute does MAX damage for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Pearl-Rock") Then
            ' At Very High, the drinkable covers up to 8th level. Contact covers up to 6th, Super
            ' Contact and plain area forms up to 4th, and Super area forms up to 2nd.
            Infobox.Text = String.Format("Very High Potion of Power" & vbNewLine)
            ' Very High caps at 8th level, the highest cap in the Power branches.
            Infobox.AppendText(String.Format("First spell up to 8th level casted within 1 minute does MAX damage" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Power" & vbNewLine))
            Infobox.AppendText(String.Format("First spell up to 6th level casted within 1 minute does MAX damage. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Power" & vbNewLine))
            ' Super Contact caps at 4th level, matching the plain area forms below.
            Infobox.AppendText(String.Format("First spell up to 4th level casted within 1 minute does MAX damage. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Power (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("First spell up to 4th level casted within 1 minute does MAX damage for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Power (Thrown 20/60, 10ft Radius)" & vbNewLine))
            ' Super Burst caps at 2nd level, two levels below Burst's 4th.
            Infobox.AppendText(String.Format("First spell up to 2nd level casted within 1 minute does MAX damage for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Power (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("First spell up to 4th level casted within 1 minute does MAX damage for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Power (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("First spell up to 2nd level casted within 1 minute does MAX damage for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Power (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("First spell up to 4th level casted within 1 minute does MAX damage for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Power (10ft Radius of Drinker)" & vbNewLine))
            ' Last Power entry, capped at 2nd level in a 10ft radius. No separator follows.
            Infobox.AppendText(String.Format("First spell up to 2nd level casted within 1 minute does MAX damage for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Peridot-Shard") Then
            ' Defense adds to AC for 1 minute, in steps of 1: +1, +2, +3, +4.
            Infobox.Text = String.Format("Low Potion of Defense" & vbNewLine)
            ' Low gives +1 AC, the shortest effect text in the table. The 1-minute duration is
            ' fixed at every grade.
            Infobox.AppendText(String.Format("+1 AC for 1 minute" & vbNewLine))
        ElseIf selected_item.Contains("Peridot-Pebble") Then
            Infobox.Text = String.Format("Med Potion of Defense" & vbNewLine)
            Infobox.AppendText(String.Format("+2 AC for 1 minute" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Potion of Defense" & vbNewLine))
            ' Med Contact gives +1 AC, the Low value, with the ally clause on the same line.
            Infobox.AppendText(String.Format("+1 AC for 1 minute. Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Peridot-Stone") Then
            ' At High, the drinkable gives +3 AC and Contact +2. Super Contact and every area form
            ' give +1.
            Infobox.Text = String.Format("High Potion of Defense" & vbNewLine)
            ' High gives +3 AC. The Contact entry below gives +2.
            Infobox.AppendText(String.Format("+3 AC for 1 minute" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Defense" & vbNewLine))
            Infobox.AppendText(String.Format("+2 AC for 1 minute. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Potion of Defense" & vbNewLine))
            ' Super Contact at High gives +1 AC, as do the three area entries after it.
            Infobox.AppendText(String.Format("+1 AC for 1 minute. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Potion of Defense (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("+1 AC for 1 minute for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Potion of Defense (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("+1 AC for 1 minute for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Potion of Defense (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("+1 AC for 1 minute for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Peridot-Rock") Then
            ' At Very High, the drinkable gives +4 AC. Contact gives +3, Super Contact and plain
            ' area forms +2, and Super area forms +1.
            Infobox.Text = String.Format("Very High Potion of Defense" & vbNewLine)
            ' Very High gives +4 AC, the largest Defense value.
            Infobox.AppendText(String.Format("+4 AC for 1 minute" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Defense" & vbNewLine))
            Infobox.AppendText(String.Format("+3 AC for 1 minute. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Defense" & vbNewLine))
            ' Super Contact gives +2 AC, matching the plain area forms below.
            Infobox.AppendText(String.Format("+2 AC for 1 minute. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Defense (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 AC for 1 minute for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Defense (Thrown 20/60, 10ft Radius)" & vbNewLine))
            ' Super Burst gives +1 AC, one below Burst's +2.
            Infobox.AppendText(String.Format("+1 AC for 1 minute for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Defense (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 AC for 1 minute for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Defense (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("+1 AC for 1 minute for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Defense (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 AC for 1 minute for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Defense (10ft Radius of Drinker)" & vbNewLine))
            ' Last Defense entry, +1 AC in a 10ft radius. No separator follows.
            Infobox.AppendText(String.Format("+1 AC for 1 minute for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Rhodonite-Shard") Then
            ' CHA uses the same ladder as the other ability-score potions: +2, +4, +6, +8.
            Infobox.Text = String.Format("Low Potion of Influence" & vbNewLine)
            ' CHA potions are titled Influence. The effect line carries the CHA code, as with the
            ' other ability-score gems.
            Infobox.AppendText(String.Format("+2 CHA score and Maximum for 1 hour" & vbNewLine))
        ElseIf selected_item.Contains("Rhodonite-Pebble") Then
            Infobox.Text = String.Format("Med Potion of Influence" & vbNewLine)
            Infobox.AppendText(String.Format("+4 CHA score and Maximum for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Potion of Influence" & vbNewLine))
            ' Med Contact gives +2 CHA, the Low value.
            Infobox.AppendText(String.Format("+2 CHA score and Maximum for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Rhodonite-Stone") Then
            ' The High CHA entries give +6 for the drinkable, +4 for Contact, and +2 for Super
            ' Contact and each area form.
            Infobox.Text = String.Format("High Potion of Influence" & vbNewLine)
            Infobox.AppendText(String.Format("+6 CHA score and Maximum for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Influence" & vbNewLine))
            Infobox.AppendText(String.Format("+4 CHA score and Maximum for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Potion of Influence" & vbNewLine))
            ' High Super Contact gives +2 CHA, repeated by the three area entries after it.
            Infobox.AppendText(String.Format("+2 CHA score and Maximum for 1 hour. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Potion of Influence (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 CHA score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Potion of Influence (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 CHA score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Potion of Influence (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 CHA score and Maximum for 1 hour for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Rhodonite-Rock") Then
            ' The Very High CHA entries give +8, +6 for Contact, +4 for Super Contact and plain
            ' area forms, and +2 for Super area forms.
            Infobox.Text = String.Format("Very High Potion of Influence" & vbNewLine)
            ' +8 CHA heads the Very High branch and is the last of the six ability-score ladders
            ' in key order.
            Infobox.AppendText(String.Format("+8 CHA score and Maximum for 1 hour" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Influence" & vbNewLine))
            Infobox.AppendText(String.Format("+6 CHA score and Maximum for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Influence" & vbNewLine))
            Infobox.AppendText(String.Format("+4 CHA score and Maximum for 1 hour. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Influence (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("+4 CHA score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Influence (Thrown 20/60, 10ft Radius)" & vbNewLine))
            ' Super Burst gives +2 CHA, one grade below Burst's +4.
            Infobox.AppendText(String.Format("+2 CHA score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Influence (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("+4 CHA score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Influence (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("+2 CHA score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Influence (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("+4 CHA score and Maximum for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Influence (10ft Radius of Drinker)" & vbNewLine))
            ' Last Influence entry, at +2. No separator follows.
            Infobox.AppendText(String.Format("+2 CHA score and Maximum for 1 hour for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Ruby-Shard") Then
            ' Healing is written as dice. A d4 averages 2.5, which gives these averages: 2d4+2 is
            ' 7, 4d4+4 is 14, 8d4+8 is 28, and the Very High 10d4+20 is 45. Variants reuse the
            ' lower rungs of this list by grade, not a scaled formula.
            Infobox.Text = String.Format("Low Potion of Healing" & vbNewLine)
            ' 2d4+2 ranges from 4, at 2 × 1 + 2, to 10, at 2 × 4 + 2. At this grade the flat bonus
            ' equals the number of dice.
            Infobox.AppendText(String.Format("Regain 2d4+2 HP" & vbNewLine))
        ElseIf selected_item.Contains("Ruby-Pebble") Then
            Infobox.Text = String.Format("Med Potion of Healing" & vbNewLine)
            ' 4d4+4 ranges from 8 to 20. Dice and flat bonus both double from Low.
            Infobox.AppendText(String.Format("Regain 4d4+4 HP" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Potion of Healing" & vbNewLine))
            ' Med Contact heals 2d4+2, the Low formula, with the ally clause joined by a full
            ' stop.
            Infobox.AppendText(String.Format("Regain 2d4+2 HP. Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Ruby-Stone") Then
            ' At High, the drinkable heals 8d4+8 and Contact 4d4+4. Super Contact and every area
            ' form heal 2d4+2.
            Infobox.Text = String.Format("High Potion of Healing" & vbNewLine)
            ' 8d4+8 ranges from 16 to 40. The Contact entry below heals 4d4+4.
            Infobox.AppendText(String.Format("Regain 8d4+8 HP" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Healing" & vbNewLine))
            Infobox.AppendText(String.Format("Regain 4d4+4 HP. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Potion of Healing" & vbNewLine))
            ' Super Contact at High heals 2d4+2, as do the three area entries after it.
            Infobox.AppendText(String.Format("Regain 2d4+2 HP. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Potion of Healing (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("Regain 2d4+2 HP for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Potion of Healing (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Regain 2d4+2 HP for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Potion of Healing (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Regain 2d4+2 HP for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Ruby-Rock") Then
            ' At Very High, the drinkable heals 10d4+20, averaging 45. Contact uses the High
            ' drinkable's 8d4+8. Super Contact and plain area forms heal 4d4+4, and Super area
            ' forms heal 2d4+2.
            Infobox.Text = String.Format("Very High Potion of Healing" & vbNewLine)
            ' 10d4+20 ranges from 30 to 60. Its flat bonus is twice the dice count, where the
            ' lower rungs use a bonus equal to it.
            Infobox.AppendText(String.Format("Regain 10d4+20 HP" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Healing" & vbNewLine))
            ' Very High Contact heals 8d4+8, between 16 and 40.
            Infobox.AppendText(String.Format("Regain 8d4+8 HP. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Healing" & vbNewLine))
            ' Super Contact heals 4d4+4, between 8 and 20, and the plain area forms below match
            ' it.
            Infobox.AppendText(String.Format("Regain 4d4+4 HP. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Healing (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("Regain 4d4+4 HP for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Healing (Thrown 20/60, 10ft Radius)" & vbNewLine))
            ' Super Burst heals 2d4+2, one rung under Burst's 4d4+4.
            Infobox.AppendText(String.Format("Regain 2d4+2 HP for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Healing (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Regain 4d4+4 HP for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Healing (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Regain 2d4+2 HP for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Healing (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Regain 4d4+4 HP for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Healing (10ft Radius of Drinker)" & vbNewLine))
            ' Last Healing entry, 2d4+2 in a 10ft radius. No separator follows.
            Infobox.AppendText(String.Format("Regain 2d4+2 HP for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Sapphire-Shard") Then
            ' Mana restores spell-slot levels equal to a d2 roll plus the same count. 1d2+1 gives
            ' 2 to 3, 2d2+2 gives 4 to 6, 3d2+3 gives 6 to 9, and 4d2+4 gives 8 to 12.
            Infobox.Text = String.Format("Low Potion of Mana" & vbNewLine)
            Infobox.AppendText(String.Format("Regain 1d2+1 levels of spell slots" & vbNewLine))
        ElseIf selected_item.Contains("Sapphire-Pebble") Then
            Infobox.Text = String.Format("Med Potion of Mana" & vbNewLine)
            Infobox.AppendText(String.Format("Regain 2d2+2 levels of spell slots" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Potion of Mana" & vbNewLine))
            ' Med Contact restores 1d2+1, the Low formula, with the ally clause on the same line.
            Infobox.AppendText(String.Format("Regain 1d2+1 levels of spell slots. Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Sapphire-Stone") Then
            ' At High, the drinkable restores 3d2+3, between 6 and 9. Contact restores 2d2+2.
            ' Super Contact and every area form restore 1d2+1.
            Infobox.Text = String.Format("High Potion of Mana" & vbNewLine)
            Infobox.AppendText(String.Format("Regain 3d2+3 levels of spell slots" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Mana" & vbNewLine))
            Infobox.AppendText(String.Format("Regain 2d2+2 levels of spell slots. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Potion of Mana" & vbNewLine))
            ' Super Contact at High restores 1d2+1, as do the three area entries after it.
            Infobox.AppendText(String.Format("Regain 1d2+1 levels of spell slots. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Potion of Mana (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("Regain 1d2+1 levels of spell slots for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Potion of Mana (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Regain 1d2+1 levels of spell slots for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Potion of Mana (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Regain 1d2+1 levels of spell slots for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Sapphire-Rock") Then
            ' At Very High, the drinkable restores 4d2+4, between 8 and 12. Contact restores
            ' 3d2+3, and Super Contact and plain area forms 2d2+2. Super area forms restore 1d2+1.
            Infobox.Text = String.Format("Very High Potion of Mana" & vbNewLine)
            Infobox.AppendText(String.Format("Regain 4d2+4 levels of spell slots" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Mana" & vbNewLine))
            ' Very High Contact restores 3d2+3, between 6 and 9.
            Infobox.AppendText(String.Format("Regain 3d2+3 levels of spell slots. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Mana" & vbNewLine))
            ' Super Contact restores 2d2+2, between 4 and 6, and the plain area forms below match
            ' it.
            Infobox.AppendText(String.Format("Regain 2d2+2 levels of spell slots. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Mana (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("Regain 2d2+2 levels of spell slots for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Mana (Thrown 20/60, 10ft Radius)" & vbNewLine))
            ' Super Burst restores 1d2+1, between 2 and 3.
            Infobox.AppendText(String.Format("Regain 1d2+1 levels of spell slots for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Mana (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Regain 2d2+2 levels of spell slots for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Mana (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Regain 1d2+1 levels of spell slots for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Mana (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Regain 2d2+2 levels of spell slots for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Mana (10ft Radius of Drinker)" & vbNewLine))
            ' Last Mana entry, 1d2+1 in a 10ft radius. No separator follows.
            Infobox.AppendText(String.Format("Regain 1d2+1 levels of spell slots for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Spinel-Shard") Then
            ' Heroism always adds BLESS for 1 hour without concentration. Only the temporary HP
            ' climbs, by 10 per grade: 10, 20, 30, 40.
            Infobox.Text = String.Format("Low Potion of Heroism" & vbNewLine)
            ' Low gives 10 temporary HP. The BLESS clause and its bracketed "no concentration"
            ' stay the same at every grade.
            Infobox.AppendText(String.Format("Gain 10 temperary HP and the effects of BLESS for 1 hour (no concentration)" & vbNewLine))
        ElseIf selected_item.Contains("Spinel-Pebble") Then
            Infobox.Text = String.Format("Med Potion of Heroism" & vbNewLine)
            ' Med gives 20 temporary HP, ten more than Low.
            Infobox.AppendText(String.Format("Gain 20 temperary HP and the effects of BLESS for 1 hour (no concentration)" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Potion of Heroism" & vbNewLine))
            ' Med Contact gives 10, the Low amount. The ally clause follows the bracket, joined by
            ' a full stop.
            Infobox.AppendText(String.Format("Gain 10 temperary HP and the effects of BLESS for 1 hour (no concentration). Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Spinel-Stone") Then
            ' At High, the drinkable gives 30 temporary HP and Contact 20. Super Contact and every
            ' area form give 10.
            Infobox.Text = String.Format("High Potion of Heroism" & vbNewLine)
            ' High gives 30. The Contact entry below gives 20.
            Infobox.AppendText(String.Format("Gain 30 temperary HP and the effects of BLESS for 1 hour (no concentration)" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Heroism" & vbNewLine))
            Infobox.AppendText(String.Format("Gain 20 temperary HP and the effects of BLESS for 1 hour (no concentration). Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Potion of Heroism" & vbNewLine))
            Infobox.AppendText(String.Format("Gain 10 temperary HP and the effects of BLESS for 1 hour (no concentration). Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Potion of Heroism (Thrown 20/60, 5ft Radius)" & vbNewLine))
            ' Heroism area entries put "for all in radius" after "(no concentration)", the reverse
            ' of the Speed order.
            Infobox.AppendText(String.Format("Gain 10 temperary HP and the effects of BLESS for 1 hour (no concentration) for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Potion of Heroism (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain 10 temperary HP and the effects of BLESS for 1 hour (no concentration) for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Potion of Heroism (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain 10 temperary HP and the effects of BLESS for 1 hour (no concentration) for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Spinel-Rock") Then
            ' At Very High, the drinkable gives 40. Contact gives 30, Super Contact and plain area
            ' forms 20, and Super area forms 10.
            Infobox.Text = String.Format("Very High Potion of Heroism" & vbNewLine)
            ' Very High gives 40 temporary HP, the largest amount in the Heroism branches.
            Infobox.AppendText(String.Format("Gain 40 temperary HP and the effects of BLESS for 1 hour (no concentration)" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Heroism" & vbNewLine))
            Infobox.AppendText(String.Format("Gain 30 temperary HP and the effects of BLESS for 1 hour (no concentration). Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Heroism" & vbNewLine))
            ' Super Contact gives 20, matching the plain area forms below.
            Infobox.AppendText(String.Format("Gain 20 temperary HP and the effects of BLESS for 1 hour (no concentration). Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Heroism (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain 20 temperary HP and the effects of BLESS for 1 hour (no concentration) for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Heroism (Thrown 20/60, 10ft Radius)" & vbNewLine))
            ' Super Burst gives 10, one grade below Burst's 20.
            Infobox.AppendText(String.Format("Gain 10 temperary HP and the effects of BLESS for 1 hour (no concentration) for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Heroism (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain 20 temperary HP and the effects of BLESS for 1 hour (no concentration) for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Heroism (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain 10 temperary HP and the effects of BLESS for 1 hour (no concentration) for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Heroism (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain 20 temperary HP and the effects of BLESS for 1 hour (no concentration) for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Heroism (10ft Radius of Drinker)" & vbNewLine))
            ' Last Heroism entry, 10 temporary HP in a 10ft radius. No separator follows.
            Infobox.AppendText(String.Format("Gain 10 temperary HP and the effects of BLESS for 1 hour (no concentration) for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Tanzanite-Shard") Then
            ' Growth grants Enlarge for 1 hour without concentration. The step to size category
            ' and weapon dice rises by 1 per grade: +1, +2, +3, +4.
            Infobox.Text = String.Format("Low Potion of Growth" & vbNewLine)
            ' Low adds +1 to size category and weapon dice, written after the bracketed "no
            ' concentration".
            Infobox.AppendText(String.Format("Gain the effects of Enlarge for 1 hour (no concentration), +1 to size category and weapon dice" & vbNewLine))
        ElseIf selected_item.Contains("Tanzanite-Pebble") Then
            Infobox.Text = String.Format("Med Potion of Growth" & vbNewLine)
            ' Med adds +2. The Enlarge clause is unchanged from Low.
            Infobox.AppendText(String.Format("Gain the effects of Enlarge for 1 hour (no concentration), +2 to size category and weapon dice" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Potion of Growth" & vbNewLine))
            ' Med Contact adds +1, the Low step, with the ally clause on the same line.
            Infobox.AppendText(String.Format("Gain the effects of Enlarge for 1 hour (no concentration), +1 to size category and weapon dice. Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Tanzanite-Stone") Then
            ' At High, the drinkable gives +3 and Contact +2. Super Contact and every area form
            ' give +1.
            Infobox.Text = String.Format("High Potion of Growth" & vbNewLine)
            ' High adds +3. The Contact entry below adds +2.
            Infobox.AppendText(String.Format("Gain the effects of Enlarge for 1 hour (no concentration), +3 to size category and weapon dice" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Potion of Growth" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of Enlarge for 1 hour (no concentration), +2 to size category and weapon dice. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Potion of Growth" & vbNewLine))
            ' Super Contact at High adds +1, as do the three area entries after it.
            Infobox.AppendText(String.Format("Gain the effects of Enlarge for 1 hour (no concentration), +1 to size category and weapon dice. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Potion of Growth (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of Enlarge for 1 hour (no concentration), +1 to size category and weapon dice for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Potion of Growth (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of Enlarge for 1 hour (no concentration), +1 to size category and weapon dice for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Potion of Growth (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of Enlarge for 1 hour (no concentration), +1 to size category and weapon dice for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Tanzanite-Rock") Then
            ' At Very High, the drinkable gives +4. Contact gives +3, Super Contact and plain area
            ' forms +2, and Super area forms +1.
            Infobox.Text = String.Format("Very High Potion of Growth" & vbNewLine)
            ' Very High adds +4, the largest size step in the Growth branches.
            Infobox.AppendText(String.Format("Gain the effects of Enlarge for 1 hour (no concentration), +4 to size category and weapon dice" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Potion of Growth" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of Enlarge for 1 hour (no concentration), +3 to size category and weapon dice. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Potion of Growth" & vbNewLine))
            ' Super Contact adds +2, matching the plain area forms below.
            Infobox.AppendText(String.Format("Gain the effects of Enlarge for 1 hour (no concentration), +2 to size category and weapon dice. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Potion of Growth (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of Enlarge for 1 hour (no concentration), +2 to size category and weapon dice for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Burst Potion of Growth (Thrown 20/60, 10ft Radius)" & vbNewLine))
            ' Super Burst adds +1, one below Burst's +2.
            Infobox.AppendText(String.Format("Gain the effects of Enlarge for 1 hour (no concentration), +1 to size category and weapon dice for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Potion of Growth (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of Enlarge for 1 hour (no concentration), +2 to size category and weapon dice for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Potion of Growth (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of Enlarge for 1 hour (no concentration), +1 to size category and weapon dice for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Potion of Growth (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Gain the effects of Enlarge for 1 hour (no concentration), +2 to size category and weapon dice for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Potion of Growth (10ft Radius of Drinker)" & vbNewLine))
            ' Last Growth entry, +1 in a 10ft radius. No separator follows.
            Infobox.AppendText(String.Format("Gain the effects of Enlarge for 1 hour (no concentration), +1 to size category and weapon dice for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Tourmaline-Shard") Then
            ' Love Potion titles put the grade and variant words before "Love Potion", as in "Med
            ' Contact Love Potion", instead of using "Potion of". A search on the "Potion of"
            ' wording skips this gem. The charm lasts 1 hour, 8 hours, 24 hours or 7 days by
            ' grade.
            Infobox.Text = String.Format("Low Love Potion" & vbNewLine)
            ' Low charms for 1 hour. The charm clause is fixed text at every grade, and only the
            ' duration changes.
            Infobox.AppendText(String.Format("Become CHARMED by the next creature you see for 1 hour" & vbNewLine))
        ElseIf selected_item.Contains("Tourmaline-Pebble") Then
            Infobox.Text = String.Format("Med Love Potion" & vbNewLine)
            ' Med charms for 8 hours, eight times the Low duration.
            Infobox.AppendText(String.Format("Become CHARMED by the next creature you see for 8 hours" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Med Contact Love Potion" & vbNewLine))
            ' Med Contact uses the Low duration, 1 hour.
            Infobox.AppendText(String.Format("Become CHARMED by the next creature you see for 1 hour. Can be used on an ally with a bonus action" & vbNewLine))
        ElseIf selected_item.Contains("Tourmaline-Stone") Then
            ' At High, the drinkable lasts 24 hours and Contact 8 hours. Super Contact and every
            ' area form last 1 hour.
            Infobox.Text = String.Format("High Love Potion" & vbNewLine)
            ' High charms for 24 hours. The Contact entry below uses the Med duration, 8 hours.
            Infobox.AppendText(String.Format("Become CHARMED by the next creature you see for 24 hours" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Contact Love Potion" & vbNewLine))
            Infobox.AppendText(String.Format("Become CHARMED by the next creature you see for 8 hours. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Super Contact Love Potion" & vbNewLine))
            ' Super Contact at High charms for 1 hour, as do the three area entries after it.
            Infobox.AppendText(String.Format("Become CHARMED by the next creature you see for 1 hour. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Burst Love Potion (Thrown 20/60, 5ft Radius)" & vbNewLine))
            ' The Burst title keeps the Love Potion word order, so "Burst" comes before "Love
            ' Potion" rather than after "Potion of".
            Infobox.AppendText(String.Format("Become CHARMED by the next creature you see for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Gaseous Love Potion (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Become CHARMED by the next creature you see for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("High Aura Love Potion (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Become CHARMED by the next creature you see for 1 hour for all in radius" & vbNewLine))
        ElseIf selected_item.Contains("Tourmaline-Rock") Then
            ' At Very High, the drinkable lasts 7 days. Contact lasts 24 hours, Super Contact and
            ' plain area forms 8 hours, and Super area forms 1 hour.
            Infobox.Text = String.Format("Very High Love Potion" & vbNewLine)
            ' Very High charms for 7 days, which is 168 hours, the longest duration in the table.
            Infobox.AppendText(String.Format("Become CHARMED by the next creature you see for 7 days" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Contact Love Potion" & vbNewLine))
            Infobox.AppendText(String.Format("Become CHARMED by the next creature you see for 24 hours. Can be used on an ally with a bonus action" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Contact Love Potion" & vbNewLine))
            ' Super Contact charms for 8 hours, matching the plain area forms below.
            Infobox.AppendText(String.Format("Become CHARMED by the next creature you see for 8 hours. Can be used on an ally with free interaction" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Burst Love Potion (Thrown 20/60, 5ft Radius)" & vbNewLine))
            Infobox.AppendText(String.Format("Become CHARMED by the next creature you see for 8 hours for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Burst Love Potion (Thrown 20/60, 10ft Radius)" & vbNewLine))
            ' Super Burst charms for 1 hour, one rung below Burst's 8 hours.
            Infobox.AppendText(String.Format("Become CHARMED by the next creature you see for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Gaseous Love Potion (15ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Become CHARMED by the next creature you see for 8 hours for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Gaseous Love Potion (25ft Cube)" & vbNewLine))
            Infobox.AppendText(String.Format("Become CHARMED by the next creature you see for 1 hour for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Aura Love Potion (5ft Radius of Drinker)" & vbNewLine))
            Infobox.AppendText(String.Format("Become CHARMED by the next creature you see for 8 hours for all in radius" & vbNewLine))
            Infobox.AppendText(String.Format(vbNewLine))
            Infobox.AppendText(String.Format("Very High Super Aura Love Potion (10ft Radius of Drinker)" & vbNewLine))
            ' This is the last branch of the chain. After it comes End If with no Else, so an item
            ' that matched none of the keys reaches this point with the box unchanged.
            Infobox.AppendText(String.Format("Become CHARMED by the next creature you see for 1 hour for all in radius" & vbNewLine))
        End If
    End Sub
End Class
