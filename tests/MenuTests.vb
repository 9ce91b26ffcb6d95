Imports Xunit

Public Class MenuTests

    <Fact>
    Public Sub EachTileShowsItsScreenAndItsMainMenuButtonHidesIt()
        Using run As New Session()
            Dim f = run.Form
            ' Each tile pairs with the controls it should reveal and the button among them that
            ' returns to the menu.
            Dim screens = {
                New With {.Tile = CType(f.Panel1, Control), .Shown = New Control() {f.Button1, f.Button8}, .Back = f.Button8},
                New With {.Tile = CType(f.Panel2, Control), .Shown = New Control() {f.Button7, f.Button2}, .Back = f.Button2},
                New With {.Tile = CType(f.Panel3, Control), .Shown = New Control() {f.TabControl1, f.Button4, f.Button3}, .Back = f.Button3},
                New With {.Tile = CType(f.Panel4, Control), .Shown = New Control() {f.TabControl2, f.Button5, f.Button6}, .Back = f.Button6}}
            ' The union of every screen's controls, so each check also proves other screens stay
            ' hidden.
            Dim all = screens.SelectMany(Function(s) s.Shown).ToArray()
            For Each screen In screens
                run.ClickTile(screen.Tile)
                For Each c In all
                    Assert.Equal(screen.Shown.Contains(c), c.Visible)
                Next
                screen.Back.PerformClick()
                ' After Back, no control from any screen may remain visible before the next tile
                ' is tried.
                Assert.All(all, Sub(c) Assert.False(c.Visible))
            Next
        End Using
    End Sub
End Class
