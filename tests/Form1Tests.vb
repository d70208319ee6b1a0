Imports System.Reflection
Imports Gem_potions

''' <summary>
''' Drives Form1 as a user does: the form is shown, its buttons are clicked with PerformClick and a
''' list line is selected before its Click is raised.
''' </summary>
Public Class Form1Tests

    Private Shared Function Line(count As Integer, name As String, description As String) As String
        Return count & If(count < 10, "  ", " ") & name.PadRight(25) & " " & description.PadRight(40)
    End Function

    ''' <summary>Selects a line (or none, at -1) and raises the list's Click, as a mouse click does.</summary>
    Private Shared Sub ClickLine(form As Form1, index As Integer)
        form.ListBox1.SelectedIndex = index
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.ListBox1, {EventArgs.Empty})
    End Sub

    Private Shared Function Lines(form As Form1) As String()
        Return form.ListBox1.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub Program_opens_Form1_as_main_form_with_Label1_text_from_resources()
        Dim shown As Form1 = Nothing
        Dim labelText As String = Nothing
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    shown = Application.OpenForms.OfType(Of Form1)().Single()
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
            form.Show()
            form.Ruby3.PerformClick()
            Assert.Equal({Line(1, "Ruby-Stone", "High Potion of Healing")}, Lines(form))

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
            Assert.Equal("10d4+20 HP", form.Amberinfo.GetToolTip(form.Ruby4))
        End Using
    End Sub

    <Fact>
    Public Sub Clicking_a_line_describes_it_and_clicking_no_line_keeps_the_text()
        Using form As New Form1()
            form.Show()
            form.Ruby4.PerformClick()
            ClickLine(form, 0)
            Assert.StartsWith("Very High Potion of Healing", form.Infobox.Text)
            Dim described As String = form.Infobox.Text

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

            form.ListBox1.SelectedIndex = -1
            form.Del.PerformClick()
            Assert.Equal(2, form.ListBox1.Items.Count)

            form.ListBox1.SelectedIndex = 0
            form.Del.PerformClick()
            form.Jade2.PerformClick()
            Assert.Equal({Line(1, "Opal-Shard", "Low Potion of Sharpness"),
                          Line(1, "Jade-Pebble", "Med Potion of Speed")}, Lines(form))
        End Using
    End Sub
End Class
