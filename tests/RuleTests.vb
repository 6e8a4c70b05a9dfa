''' <summary>The rules that the counting jobs rest on, in both soiled windows.</summary>
Public Class RuleTests
    <Theory, InlineData(1), InlineData(2)>
    Public Sub EveryBox_DropsALetter_AndLetsDigitsAndBackspaceThrough(n As Integer)
        Ui.Run(n, Sub(s)
                      ' Pressed returns e.Handled, so True means that box's KeyPress handler
                      ' dropped the letter.
                      Assert.All(s.Boxes, Sub(b) Assert.True(Ui.Pressed(b, "a"c)))
                      Assert.False(Ui.Pressed(s.Boxes(0), "0"c))
                      Assert.False(Ui.Pressed(s.Boxes(0), "9"c))
                      Assert.False(Ui.Pressed(s.Boxes(0), ControlChars.Back))
                  End Sub)
    End Sub

    <Theory, InlineData(1), InlineData(2)>
    Public Sub EachLine_IsItsCountTimesItsValue_AndAnEmptyBoxGivesZero(n As Integer)
        Ui.Run(n, Sub(s)
                      For i = 0 To 7
                          s.Enter(i, CStr(i + 1))
                      Next
                      For i = 0 To 7
                          ' Values lists each box's worth in tab order, so box 2 with 3 notes must
                          ' read 3 × 200 = 600.
                          Assert.Equal(CStr((i + 1) * Sheet.Values(i)), s.Lines(i).Text)
                      Next
                      ' Setting Text skips KeyPress, so an empty box can reach the Enter handler,
                      ' which has to yield 0.
                      s.Boxes(0).Text = ""
                      Ui.Press(s.Boxes(0), Keys.Enter)
                      Assert.Equal("0", s.Lines(0).Text)
                      ' Boxes 1 to 6 still hold 2 to 7 notes, 27 in all. Box 0 is now empty and
                      ' the coins box adds nothing.
                      Assert.Equal("27", s.Count.Text)
                  End Sub)
    End Sub

    <Theory, InlineData(1), InlineData(2)>
    Public Sub Coins_AddToTheTotalValue_ButNotToTheNoteCount(n As Integer)
        Ui.Run(n, Sub(s)
                      s.Enter(1, "1")
                      s.Enter(7, "7")
                      ' 1 × 500 + 7 × 1 = 507, while the count sees only the single 500 note.
                      Assert.Equal("507", s.Total.Text)
                      Assert.Equal("1", s.Count.Text)
                  End Sub)
    End Sub

    <Theory, InlineData(1), InlineData(2)>
    Public Sub DownAndEnter_MoveToTheNextBox_UpToTheOneBefore(n As Integer)
        ' This runs inside WhileOpen because Focus and ActiveControl only take effect on a shown
        ' window.
        Ui.Run(n, Sub(s) s.WhileOpen(
            Sub()
                For i = 0 To 6
                    s.Boxes(i).Focus()
                    Ui.Press(s.Boxes(i), Keys.Down)
                    Assert.Same(s.Boxes(i + 1), s.Window.ActiveControl)
                Next
                s.Boxes(0).Focus()
                Ui.Press(s.Boxes(0), Keys.Enter)
                Assert.Same(s.Boxes(1), s.Window.ActiveControl)
                Ui.Press(s.Boxes(1), Keys.Up)
                Assert.Same(s.Boxes(0), s.Window.ActiveControl)
            End Sub))
    End Sub
End Class
