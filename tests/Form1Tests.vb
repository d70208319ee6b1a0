''' <summary>
''' Drives Form1 as a user does: the form is shown, its buttons are clicked with PerformClick and a
''' list line is selected before its Click is raised.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Builds the exact text the list is expected to hold: the count, two spaces below 10 and one
    ''' space from 10 on, so names start in the same column for counts up to 99. The name is then
    ''' padded to 25 characters, and the description to 40. For example, Line(10, "Ruby-Stone", …)
    ''' gives "10 Ruby-Stone" followed by 15 spaces of padding.
    ''' </summary>
    Private Shared Function Line(count As Integer, name As String, description As String) As String
        Return count & If(count < 10, "  ", " ") & name.PadRight(25) & " " & description.PadRight(40)
    End Function

    ''' <summary>Selects a line (or none, at -1) and raises the list's Click, as a mouse click does.</summary>
    Private Shared Sub ClickLine(form As Form1, index As Integer)
        ' Setting the index alone does not raise Click, and -1 clears the selection.
        form.ListBox1.SelectedIndex = index
        ' OnClick is protected on Control, so it is reached by reflection on instance, non-public
        ' members, and invoked on the list so that its Click handlers run.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.ListBox1, {EventArgs.Empty})
    End Sub

    Private Shared Function Lines(form As Form1) As String()
        ' Items holds objects; Cast throws if any item is not a String, and the array lets
        ' Assert.Equal compare line by line.
        Return form.ListBox1.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub Program_opens_Form1_as_main_form_with_Label1_text_from_resources()
        ' Main runs the message loop and returns only once the main form closes, so these locals
        ' carry what the timer saw out to the assertions.
        Dim shown As Form1 = Nothing
        Dim labelText As String = Nothing
        ' Only a Windows Forms timer has Tick and Interval, so it ticks on the same message loop
        ' that Main starts, about 200 ms after the form is up.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    ' Stopping first keeps the handler from running again while
                                    ' the form closes.
                                    closer.Stop()
                                    ' Single fails unless exactly one Form1 is open.
                                    shown = Application.OpenForms.OfType(Of Form1)().Single()
                                    ' The label text is captured before Close.
                                    labelText = shown.Label1.Text
                                    shown.Close()
                                End Sub
        closer.Start()
        Gem_potions.My.MyApplication.Main(New String() {})

        Assert.NotNull(shown)
        Assert.Equal("Gem Potion Recipe", shown.Text)
        Assert.StartsWith("Click a gem's size button", labelText)
    End Sub

    <Fact>
    Public Sub Size_button_adds_its_line_and_a_second_click_raises_its_count()
        Using form As New Form1()
            ' Show raises Load, which these tests rely on before clicking.
            form.Show()
            form.Ruby3.PerformClick()
            Assert.Equal({Line(1, "Ruby-Stone", "High Potion of Healing")}, Lines(form))

            ' The second Ruby3 click raises the existing line to 2 instead of adding a line;
            ' Amber1 then appends after it.
            form.Ruby3.PerformClick()
            form.Amber1.PerformClick()
            Assert.Equal({Line(2, "Ruby-Stone", "High Potion of Healing"),
                          Line(1, "Amber-Shard", "Low Potion of Understanding")}, Lines(form))
        End Using
    End Sub

    <Fact>
    Public Sub Size_button_tooltip_is_its_strength_after_load()
        Using form As New Form1()
            form.Show()
            ' Read only after Show, because the tooltip is set during Load.
            Assert.Equal("10d4+20 HP", form.Geminfo.GetToolTip(form.Ruby4))
        End Using
    End Sub

    <Fact>
    Public Sub Clicking_a_line_describes_it_and_clicking_no_line_keeps_the_text()
        Using form As New Form1()
            form.Show()
            ' Adds a single line at index 0, which the next call then selects.
            form.Ruby4.PerformClick()
            ClickLine(form, 0)
            Assert.StartsWith("Very High Potion of Healing", form.Infobox.Text)
            Dim described As String = form.Infobox.Text

            ' With nothing selected, Click must leave Infobox as it was.
            ClickLine(form, -1)
            Assert.Equal(described, form.Infobox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Delete_removes_the_selected_line_and_zeroes_its_count()
        Using form As New Form1()
            form.Show()
            form.Jade2.PerformClick()
            form.Jade2.PerformClick()
            form.Opal1.PerformClick()

            ' Jade-Pebble (2) and Opal-Shard (1) are listed; with no selection, Del must remove
            ' nothing.
            form.ListBox1.SelectedIndex = -1
            form.Del.PerformClick()
            Assert.Equal(2, form.ListBox1.Items.Count)

            form.ListBox1.SelectedIndex = 0
            form.Del.PerformClick()
            ' Had the count survived the delete, this click would show 3; it shows 1 on a new line
            ' after Opal-Shard.
            form.Jade2.PerformClick()
            Assert.Equal({Line(1, "Opal-Shard", "Low Potion of Sharpness"),
                          Line(1, "Jade-Pebble", "Med Potion of Speed")}, Lines(form))
        End Using
    End Sub

    <Fact>
    Public Sub Clear_empties_the_list_and_zeroes_every_count()
        Using form As New Form1()
            form.Show()
            form.Ruby1.PerformClick()
            form.Ruby1.PerformClick()
            form.Clear.PerformClick()
            Assert.Empty(Lines(form))

            ' Shows 1, not 3, so Clear also reset the count.
            form.Ruby1.PerformClick()
            Assert.Equal({Line(1, "Ruby-Shard", "Low Potion of Healing")}, Lines(form))
        End Using
    End Sub

    <Fact>
    Public Sub Craft_lowers_the_selected_count_in_place_and_removes_a_line_at_one()
        Using form As New Form1()
            form.Show()
            form.Jade1.PerformClick()
            ' Ten clicks give Ruby-Stone a two-digit count of 10.
            For i As Integer = 1 To 10
                form.Ruby3.PerformClick()
            Next
            form.Opal4.PerformClick()

            ' Index 1 is Ruby-Stone, so Craft lowers it to 9 at the same position, and the next
            ' Ruby3 click brings it back to 10 there.
            form.ListBox1.SelectedIndex = 1
            form.Craft1.PerformClick()
            Assert.Equal(Line(9, "Ruby-Stone", "High Potion of Healing"), Lines(form)(1))
            form.Ruby3.PerformClick()
            Assert.Equal(Line(10, "Ruby-Stone", "High Potion of Healing"), Lines(form)(1))

            ' Index 2 is Opal-Rock with a count of 1, so Craft removes the line, and Opal4 then
            ' appends a fresh line with a count of 1.
            form.ListBox1.SelectedIndex = 2
            form.Craft1.PerformClick()
            form.Opal4.PerformClick()
            Assert.Equal({Line(1, "Jade-Shard", "Low Potion of Speed"),
                          Line(10, "Ruby-Stone", "High Potion of Healing"),
                          Line(1, "Opal-Rock", "V.High Potion of Sharpness")}, Lines(form))
        End Using
    End Sub

    <Fact>
    Public Sub Craft_with_nothing_selected_changes_nothing()
        Using form As New Form1()
            form.Show()
            form.Jade1.PerformClick()
            form.Jade1.PerformClick()
            ' Keeps Jade-Shard at 2.
            form.ListBox1.SelectedIndex = -1
            form.Craft1.PerformClick()
            Assert.Equal({Line(2, "Jade-Shard", "Low Potion of Speed")}, Lines(form))
        End Using
    End Sub

    <Fact>
    Public Sub Sort_AZ_orders_lines_by_name_and_later_clicks_raise_the_right_line()
        Using form As New Form1()
            form.Show()
            form.Ruby1.PerformClick()
            form.Amber4.PerformClick()
            form.Amber4.PerformClick()
            form.Jade3.PerformClick()
            form.Sort.PerformClick()
            ' After sorting, Ruby-Shard sits at index 2, and this click must raise that line, so
            ' the gem-to-line link follows the sort.
            form.Ruby1.PerformClick()
            Assert.Equal({Line(2, "Amber-Rock", "V.High Potion of Understanding"),
                          Line(1, "Jade-Stone", "High Potion of Speed"),
                          Line(2, "Ruby-Shard", "Low Potion of Healing")}, Lines(form))
        End Using
    End Sub

    <Fact>
    Public Sub Sort_LH_orders_lines_by_grade_keeping_the_order_within_a_grade()
        Using form As New Form1()
            form.Show()
            form.Ruby4.PerformClick()
            form.Opal1.PerformClick()
            form.Jade3.PerformClick()
            form.Amber2.PerformClick()
            form.Azu1.PerformClick()
            ' Opal and Azurite are both Low and keep their click order, Opal first.
            form.Sortlow.PerformClick()
            Assert.Equal({Line(1, "Opal-Shard", "Low Potion of Sharpness"),
                          Line(1, "Azurite-Shard", "Low Potion of Fortitude"),
                          Line(1, "Amber-Pebble", "Med Potion of Understanding"),
                          Line(1, "Jade-Stone", "High Potion of Speed"),
                          Line(1, "Ruby-Rock", "V.High Potion of Healing")}, Lines(form))
        End Using
    End Sub

    ''' <summary>
    ''' Name prefixes of each gem's panel controls, in alphabetical order; ShownGems keeps this
    ''' order, which the expected strings match.
    ''' </summary>
    Private Shared ReadOnly Gems As String() = {"Amber", "Ame", "Aqua", "Aven", "Azu", "Citrine", "Diamond", "Emerald", "Fluo", "Garnet",
        "Jade", "Jasper", "Opal", "Pearl", "Peridot", "Rhodonite", "Ruby", "Sapphire", "Spinel", "Tanzanite", "Tourmaline"}

    ''' <summary>The gems whose six panel controls are all visible; fails on a half-shown panel.</summary>
    Private Shared Function ShownGems(form As Form1) As String()
        Return Gems.Where(Function(gem)
                              ' The Controls lookup yields Nothing for a name not directly on the
                              ' form, which would throw here. Distinct collapses the six Visible
                              ' flags.
                              Dim parts = {"label", "1", "2", "3", "4", "text"}.Select(Function(part) form.Controls(gem & part).Visible).Distinct().ToArray()
                              ' Single fails when a panel is only partly shown; otherwise the
                              ' shared flag decides the gem.
                              Assert.Single(parts)
                              Return parts(0)
                          End Function).ToArray()
    End Function

    <Theory>
    <InlineData("Stats", "Amber Ame Aven Azu Jasper Rhodonite")>
    <InlineData("Physical", "Diamond Fluo Jade Opal Peridot Spinel Tanzanite")>
    <InlineData("Spellcasting", "Pearl Sapphire")>
    Public Sub Filter_shows_only_its_gems_panels_and_leaves_the_list(button As String, gems As String)
        Using form As New Form1()
            form.Show()
            ' Ruby is in none of the filters, yet its line must stay.
            form.Ruby1.PerformClick()
            ' Applying Spellcasting first means the filter under test must also re-show panels
            ' that Spellcasting hid.
            form.Spellcasting.PerformClick()
            CType(form.Controls(button), Button).PerformClick()
            Assert.Equal(gems.Split(" "c), ShownGems(form))
            ' Filters touch gem panels only.
            Assert.True(form.ListBox1.Visible AndAlso form.Infobox.Visible AndAlso form.Label1.Visible)
            Assert.Equal({Line(1, "Ruby-Shard", "Low Potion of Healing")}, Lines(form))
        End Using
    End Sub

    <Fact>
    Public Sub Reset_shows_all_gem_panels_again()
        Using form As New Form1()
            form.Show()
            ' Physical hides most panels; Resetfilt must show all 21 again.
            form.Physical.PerformClick()
            form.Resetfilt.PerformClick()
            Assert.Equal(Gems, ShownGems(form))
        End Using
    End Sub
End Class
