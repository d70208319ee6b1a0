Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Sapphire1 As Button
    Friend WithEvents Sapphirelabel As Label
    Friend WithEvents Rubytext As Label
    Friend WithEvents Ruby4 As Button
    Friend WithEvents Ruby3 As Button
    Friend WithEvents Ruby2 As Button
    Friend WithEvents Ruby1 As Button
    Friend WithEvents Rubylabel As Label
    Friend WithEvents Rhodonitetext As Label
    Friend WithEvents Rhodonite4 As Button
    Friend WithEvents Rhodonite3 As Button
    Friend WithEvents Rhodonite2 As Button
    Friend WithEvents Rhodonite1 As Button
    Friend WithEvents Rhodonitelabel As Label
    Friend WithEvents Tourmalinetext As Label
    Friend WithEvents Tourmaline4 As Button
    Friend WithEvents Tourmaline3 As Button
    Friend WithEvents Tourmaline2 As Button
    Friend WithEvents Tourmaline1 As Button
    Friend WithEvents Tourmalinelabel As Label
    Friend WithEvents Spellcasting As Button
    Friend WithEvents Sort As Button
    Friend WithEvents Sortlow As Button
    Friend WithEvents Label1 As Label
End Class
