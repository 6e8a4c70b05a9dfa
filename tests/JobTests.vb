''' <summary>One test a job of the program, through its own windows. n is 1 for Soiled @ Beginning
''' and 2 for Soiled @ Ending.</summary>
Public Class JobTests
    ''' <summary>
    ''' OnCreateMainForm is protected in the application framework, so this subclass exposes it and
    ''' returns whatever it assigned to MainForm.
    ''' </summary>
    Private Class StartProbe
        Inherits MyApplication
        Friend Function CreatedMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub Start_MakesForm1TheMainForm_WithTwoAddSoiledButtons()
        Ui.Run(Sub()
                   ' Same rather than Equal: startup must hand over the very default instance that
                   ' Sheet and the other tests reach through MyProject.Forms.
                   Assert.Same(MyProject.Forms.Form1, New StartProbe().CreatedMainForm())
                   Assert.Equal("Add Soiled", MyProject.Forms.Form1.FNAddSoiledbtn1.Text)
                   Assert.Equal("Add Soiled", MyProject.Forms.Form1.FNAddSoiledbtn2.Text)
               End Sub)
    End Sub

    <Theory, InlineData(1), InlineData(2)>
    Public Sub Count_ShowsLinesNoteCountAndTotal_AndMarksTheMainButton(n As Integer)
        Ui.Run(n, Sub(s) s.WhileOpen(
            Sub()
                s.Enter(0, "3")
                s.Enter(1, "2")
                ' Box 0 is worth 2000 and box 1 is worth 500 in Sheet.Values, so 3 × 2000 = 6000
                ' and 2 × 500 = 1000. The count is 3 + 2 = 5 and the total is 7000.
                Assert.Equal({"6000", "1000"}, {s.Lines(0).Text, s.Lines(1).Text})
                Assert.Equal("5", s.Count.Text)
                Assert.Equal("7000", s.Total.Text)
                Assert.Equal("Soiled Added", s.Opener.Text)
                Assert.Equal(Color.Red, s.Opener.BackColor)
            End Sub))
    End Sub

    <Theory, InlineData(1), InlineData(2)>
    Public Sub Reset_PutsZeroEverywhere_AndTheMainButtonReadsAddSoiledAgain(n As Integer)
        Ui.Run(n, Sub(s) s.WhileOpen(
            Sub()
                s.Enter(0, "3")
                ' Box 7 is the coins box, typed but never entered, so the reset has to clear box
                ' text and not only the computed lines.
                Ui.Type(s.Boxes(7), "9")
                s.ResetButton.PerformClick()
                Assert.All(s.Boxes, Sub(b) Assert.Equal("0", b.Text))
                Assert.All(s.Lines, Sub(l) Assert.Equal("0", l.Text))
                Assert.Equal("0", s.Count.Text)
                Assert.Equal("0", s.Total.Text)
                Assert.Equal("Add Soiled", s.Opener.Text)
                Assert.Equal(Color.RoyalBlue, s.Opener.BackColor)
            End Sub))
    End Sub

    <Theory, InlineData(1), InlineData(2)>
    Public Sub Close_ShowsTheSoiledTotalOnTheMainWindow_AndKeepsTheCounts(n As Integer)
        Ui.Run(n, Sub(s)
                      s.WhileOpen(Sub()
                                      s.Enter(0, "3")
                                      ' Enter is not pressed here, yet the shown total below
                                      ' expects 6000 + 2 × 500 = 7000.
                                      Ui.Type(s.Boxes(1), "2")
                                      s.Closer.PerformClick()
                                      Assert.False(s.Window.Visible)
                                  End Sub)
                      Assert.Equal("7000", s.Shown.Text)
                      ' A second opening reuses the hidden default instance, so the earlier count
                      ' is still in box 0.
                      s.WhileOpen(Sub() Assert.Equal("3", s.Boxes(0).Text))
                  End Sub)
    End Sub
End Class
