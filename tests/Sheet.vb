''' <summary>One soiled window, by number, with the main window's parts that follow it.</summary>
Friend Class Sheet
    Friend Opener As Button
    Friend Shown As Label
    Friend Window As Form
    ''' <summary>2000, 500, 200, 100, 50, 20, 10 and coins, in tab order; Lines likewise.</summary>
    Friend Boxes As TextBox()
    Friend Lines As Label()
    Friend Count As Label
    Friend Total As Label
    Friend ResetButton As Button
    Friend Closer As Button

    Friend Shared ReadOnly Values As Long() = {2000, 500, 200, 100, 50, 20, 10, 1}

    Friend Shared Function ForWindow(n As Integer) As Sheet
        Dim main = MyProject.Forms.Form1
        If n = 1 Then
            Dim w = MyProject.Forms.soiled1
            Return New Sheet With {.Opener = main.FNAddSoiledbtn1, .Shown = main.FNSLSoiled1, .Window = w,
                .Boxes = {w.FNSTB12K, w.FNSTB15H, w.FNSTB12H, w.FNSTB11H, w.FNSTB150, w.FNSTB120, w.FNSTB110, w.FNSTB1COINS},
                .Lines = {w.FNSL12K, w.FNSL15H, w.FNSL12H, w.FNSL11H, w.FNSL150, w.FNSL120, w.FNSL110, w.FNSL1COINS},
                .Count = w.FNSLTN1, .Total = w.FNSLTV1, .ResetButton = w.FNSP1RESET, .Closer = w.soiledclsbtn}
        End If
        Dim v = MyProject.Forms.soiled2
        Return New Sheet With {.Opener = main.FNAddSoiledbtn2, .Shown = main.FNSLSoiled2, .Window = v,
            .Boxes = {v.FNSTB22K, v.FNSTB25H, v.FNSTB22H, v.FNSTB21H, v.FNSTB250, v.FNSTB220, v.FNSTB210, v.FNSTB2COINS},
            .Lines = {v.FNSL22K, v.FNSL25H, v.FNSL22H, v.FNSL21H, v.FNSL250, v.FNSL220, v.FNSL210, v.FNSL2COINS},
            .Count = v.FNSLTN2, .Total = v.FNSLTV2, .ResetButton = v.FNSP2RESET, .Closer = v.soiledclsbtn2}
    End Function

    ''' <summary>Clicks this window's button on the main window; body runs while the window is shown.</summary>
    Friend Sub WhileOpen(body As Action)
        Opener.FindForm().Show()
        Ui.WhileOpen(Opener, Window, body)
    End Sub

    ''' <summary>Types count into box i and presses Enter.</summary>
    Friend Sub Enter(i As Integer, count As String)
        Ui.Type(Boxes(i), count)
        Ui.Press(Boxes(i), Keys.Enter)
    End Sub
End Class
