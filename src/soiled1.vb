''' <summary>
''' Gathers counts of soiled notes and coins per denomination, writes each count times its face
''' value into a matching label, and keeps a piece count and a total value. Each count-box keystroke
''' is filtered to digits. Up, Down and Enter call SoiledBlockCalc, which rereads every box, before
''' moving focus. Closing recalculates, closes the form, then calls Form1's FinalBlockCalc. Any
''' change to the total-value label relabels and recolours a button on Form1.
''' </summary>
Public Class soiled1

    Private Sub soiled1_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' KeyPreview makes the form receive key events before the focused control does.
        Me.KeyPreview = True
    End Sub

    Private Sub Ctrl_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FNSTB15H.KeyPress, FNSTB150.KeyPress, FNSTB120.KeyPress, FNSTB110.KeyPress, FNSTB12K.KeyPress, FNSTB12H.KeyPress, FNSTB1COINS.KeyPress, FNSTB11H.KeyPress 'used for accept numbers only for text box
        ' Backspace and 48 to 57, the digits 0 to 9, get through. Any other typed key is dropped.
        If e.KeyChar <> ControlChars.Back Then
            ' Asc gives the character code, so '5' (53) passes while '.' (46) and '-' (45) are
            ' dropped, ruling out decimals and negatives.
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.Handled = True
            End If
        End If

    End Sub
    Private Sub soiledclsbtn_Click(sender As Object, e As EventArgs) Handles soiledclsbtn.Click
        ' Recalculating first makes the labels hold the latest typed counts before the form closes
        ' and Form1 recalculates.
        SoiledBlockCalc()
        Me.Close()
        Form1.FinalBlockCalc() 'to calculate totals
    End Sub
    Private Sub Ctrl_KeyDown(sender As Object, e As KeyEventArgs) Handles FNSTB15H.KeyDown, FNSTB150.KeyDown, FNSTB120.KeyDown, FNSTB110.KeyDown, FNSTB12K.KeyDown, FNSTB12H.KeyDown, FNSTB1COINS.KeyDown, FNSTB11H.KeyDown
        ' Arguments after the control are forward, TabStop ignored, nested controls included and
        ' wrap on, so focus runs past the last box back to the first.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then
            SoiledBlockCalc()
            Me.SelectNextControl(Me.ActiveControl, True, False, True, True)
        ElseIf e.KeyCode = Keys.Up Then
            SoiledBlockCalc()
            Me.SelectNextControl(Me.ActiveControl, False, False, True, True)
        End If
    End Sub
    Public Sub SoiledBlockCalc() 'total calc of soiled denom and total soiled value
        ' An empty box gives 0 in its label. Otherwise the box text is selected, so the next typed
        ' value replaces it, and the label gets count times face value, e.g. 3 in the 500 box
        ' gives 1500.
        If (System.String.IsNullOrEmpty(FNSTB12K.Text)) Then
            FNSL12K.Text = 0
        Else
            FNSTB12K.SelectAll()
            FNSL12K.Text = CalcDenom(Val(FNSTB12K.Text), 2000)
        End If

        If (System.String.IsNullOrEmpty(FNSTB15H.Text)) Then
            FNSL15H.Text = 0
        Else
            FNSTB15H.SelectAll()
            FNSL15H.Text = CalcDenom(Val(FNSTB15H.Text), 500)
        End If
        If (System.String.IsNullOrEmpty(FNSTB12H.Text)) Then
            FNSL12H.Text = 0
        Else
            FNSTB12H.SelectAll()
            FNSL12H.Text = CalcDenom(Val(FNSTB12H.Text), 200)
        End If
        If (System.String.IsNullOrEmpty(FNSTB11H.Text)) Then
            FNSL11H.Text = 0
        Else
            FNSTB11H.SelectAll()
            FNSL11H.Text = CalcDenom(Val(FNSTB11H.Text), 100)
        End If
        If (System.String.IsNullOrEmpty(FNSTB150.Text)) Then
            FNSL150.Text = 0
        Else
            FNSTB150.SelectAll()
            FNSL150.Text = CalcDenom(Val(FNSTB150.Text), 50)
        End If
        If (System.String.IsNullOrEmpty(FNSTB120.Text)) Then
            FNSL120.Text = 0
        Else
            FNSTB120.SelectAll()
            FNSL120.Text = CalcDenom(Val(FNSTB120.Text), 20)
        End If
        If (System.String.IsNullOrEmpty(FNSTB110.Text)) Then
            FNSL110.Text = 0
        Else
            FNSTB110.SelectAll()
            FNSL110.Text = CalcDenom(Val(FNSTB110.Text), 10)
        End If
        If (System.String.IsNullOrEmpty(FNSTB1COINS.Text)) Then
            FNSL1COINS.Text = 0
        Else
            FNSTB1COINS.SelectAll()
            FNSL1COINS.Text = CalcDenom(Val(FNSTB1COINS.Text), 1)
        End If
        ' The piece count adds seven boxes, leaving out the coins box, while the value total adds
        ' all eight labels: 2 of 2000 and 5 coins give 2 and 4005.
        FNSLTN1.Text = Val(FNSTB15H.Text) + Val(FNSTB150.Text) + Val(FNSTB12K.Text) + Val(FNSTB12H.Text) + Val(FNSTB120.Text) + Val(FNSTB11H.Text) + Val(FNSTB110.Text)
        FNSLTV1.Text = Val(FNSL12K.Text) + Val(FNSL15H.Text) + Val(FNSL12H.Text) + Val(FNSL11H.Text) + Val(FNSL150.Text) + Val(FNSL120.Text) + Val(FNSL110.Text) + Val(FNSL1COINS.Text)
    End Sub
    ''' <summary>
    ''' Val returns a Double, converted to Long when passed here.
    ''' </summary>
    Private Function CalcDenom(count As Long, notevalue As Long) As Long
        Return count * notevalue
    End Function
    Private Sub FNSP1RESET_Click(sender As Object, e As EventArgs) Handles FNSP1RESET.Click
        ' Only controls placed directly in SP1 and SP1P1 are reset, then focus returns to the 2000
        ' box.
        For Each c As Control In SP1.Controls
            If TypeOf c Is TextBox Then
                c.Text = 0
            End If
        Next
        For Each c As Control In SP1P1.Controls
            If TypeOf c Is Label Then
                c.Text = 0
            End If
        Next
        FNSLTN1.Text = 0
        FNSLTV1.Text = 0
        FNSTB12K.Focus()
    End Sub

    Private Sub FNSLTV1_TextChanged(sender As Object, e As EventArgs) Handles FNSLTV1.TextChanged
        ' This runs on every change, reset included, so the Form1 button shows blue "Add Soiled"
        ' at a zero total and red "Soiled Added" otherwise.
        If Val(FNSLTV1.Text) = 0 Then
            Form1.FNAddSoiledbtn1.Text = "Add Soiled"
            Form1.FNAddSoiledbtn1.BackColor = Color.RoyalBlue
        Else
            Form1.FNAddSoiledbtn1.Text = "Soiled Added"
            Form1.FNAddSoiledbtn1.BackColor = Color.Red
        End If
    End Sub
End Class
