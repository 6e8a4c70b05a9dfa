''' <summary>
''' A counting form for soiled notes: the user types how many notes of each face value (2000, 500,
''' 200, 100, 50, 20, 10) and how many coins, and SoiledTwoBlockCalc writes each line's value and
''' the totals into labels. Only digits and Backspace are accepted in the count boxes, and the
''' totals are recalculated when Down, Return or Up moves focus. Closing recalculates, closes the
''' form and then calls Form1.FinalBlockCalc. Any change to the total value label updates the Add
''' Soiled button on Form1.
''' </summary>
Public Class soiled2
    Private Sub soiled2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.KeyPreview = True
        FNSTB22K.Focus()
    End Sub
    Private Sub Ctrl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FNSTB22K.KeyPress,
                 FNSTB22H.KeyPress, FNSTB21H.KeyPress, FNSTB250.KeyPress, FNSTB220.KeyPress, FNSTB210.KeyPress, FNSTB25H.KeyPress, FNSTB2COINS.KeyPress
        ' Backspace is let through so entries can be corrected; any other key outside ASCII 48 to
        ' 57 ('0' to '9') is dropped by setting Handled.
        If e.KeyChar <> ControlChars.Back Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub soiledclsbtn2_Click(sender As Object, e As EventArgs) Handles soiledclsbtn2.Click
        ' Totals are written to this form's labels before Form1.FinalBlockCalc runs.
        SoiledTwoBlockCalc()
        Me.Close()
        Form1.FinalBlockCalc()
    End Sub
    Private Sub Ctrl_KeyDown(sender As Object, e As KeyEventArgs) Handles FNSTB22K.KeyDown, FNSTB22H.KeyDown, FNSTB21H.KeyDown,
       FNSTB250.KeyDown, FNSTB220.KeyDown, FNSTB210.KeyDown, FNSTB25H.KeyDown, FNSTB2COINS.KeyDown
        ' Totals are recalculated before focus moves, so they include the field just edited. Down
        ' on the coins box moves on to the close button, which follows it in tab order.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Return Then
            SoiledTwoBlockCalc()
            Me.SelectNextControl(Me.ActiveControl, True, False, True, True)
        ElseIf e.KeyCode = Keys.Up Then
            SoiledTwoBlockCalc()
            Me.SelectNextControl(Me.ActiveControl, False, False, True, True)
        End If
    End Sub
    ''' <summary>
    ''' An empty box sets its label to 0; otherwise the label gets count times face value, so 3 in
    ''' the 500 box gives 1500. SelectAll highlights each box so the next typing there replaces the
    ''' old count.
    ''' </summary>
    Sub SoiledTwoBlockCalc()
        If String.IsNullOrEmpty(FNSTB22K.Text) = True Then
            FNSL22K.Text = 0
        Else
            FNSTB22K.SelectAll()
            FNSL22K.Text = CalcDenom(Val(FNSTB22K.Text), 2000)
        End If
        If String.IsNullOrEmpty(FNSTB25H.Text) = True Then
            FNSL25H.Text = 0
        Else
            FNSTB25H.SelectAll()
            FNSL25H.Text = CalcDenom(Val(FNSTB25H.Text), 500)
        End If
        If String.IsNullOrEmpty(FNSTB22H.Text) = True Then
            FNSL22H.Text = 0
        Else
            FNSTB22H.SelectAll()
            FNSL22H.Text = CalcDenom(Val(FNSTB22H.Text), 200)
        End If
        If String.IsNullOrEmpty(FNSTB21H.Text) = True Then
            FNSL21H.Text = 0
        Else
            FNSTB21H.SelectAll()
            FNSL21H.Text = CalcDenom(Val(FNSTB21H.Text), 100)
        End If
        If String.IsNullOrEmpty(FNSTB250.Text) = True Then
            FNSL250.Text = 0
        Else
            FNSTB250.SelectAll()
            FNSL250.Text = CalcDenom(Val(FNSTB250.Text), 50)
        End If
        If String.IsNullOrEmpty(FNSTB220.Text) = True Then
            FNSL220.Text = 0
        Else
            FNSTB220.SelectAll()
            FNSL220.Text = CalcDenom(Val(FNSTB220.Text), 20)
        End If
        If String.IsNullOrEmpty(FNSTB210.Text) = True Then
            FNSL210.Text = 0
        Else
            FNSTB210.SelectAll()
            FNSL210.Text = CalcDenom(Val(FNSTB210.Text), 10)
        End If
        If String.IsNullOrEmpty(FNSTB2COINS.Text) = True Then
            FNSL2COINS.Text = 0
        Else
            FNSTB2COINS.SelectAll()
            FNSL2COINS.Text = CalcDenom(Val(FNSTB2COINS.Text), 1)
        End If
        ' The note count leaves out the coins box, but the value total below includes it: 2
        ' twenty-notes and 5 coins give a count of 2 and a value of 45.
        FNSLTN2.Text = Val(FNSTB25H.Text) + Val(FNSTB250.Text) + Val(FNSTB22K.Text) + Val(FNSTB22H.Text) + Val(FNSTB220.Text) + Val(FNSTB21H.Text) + Val(FNSTB210.Text)
        FNSLTV2.Text = Val(FNSL22K.Text) + Val(FNSL25H.Text) + Val(FNSL22H.Text) + Val(FNSL21H.Text) + Val(FNSL250.Text) + Val(FNSL220.Text) + Val(FNSL210.Text) + Val(FNSL2COINS.Text)

    End Sub
    Private Function CalcDenom(ByVal count As Long, ByVal notevalue As Long) As Long
        ' Val returns a Double, which is converted to Long when passed in here.
        Return count * notevalue
    End Function
    Private Sub FNSP2RESET_Click(sender As Object, e As EventArgs) Handles FNSP2RESET.Click
        ' Only TextBoxes inside SP2 and Labels inside SP2P2 are cleared; the two total labels are
        ' set separately below.
        For Each c As Control In Me.SP2.Controls
            If TypeOf c Is TextBox Then c.Text = 0
        Next
        For Each c As Control In Me.SP2P2.Controls
            If TypeOf c Is Label Then c.Text = 0
        Next
        FNSLTN2.Text = 0
        FNSLTV2.Text = 0
        FNSTB22K.Focus()
    End Sub
    Private Sub FNSLTV2_TextChanged(sender As Object, e As EventArgs) Handles FNSLTV2.TextChanged
        ' This handler also fires when reset sets the value to 0, which puts Form1's button back
        ' to blue "Add Soiled"; any non-zero value shows red "Soiled Added".
        If Val(FNSLTV2.Text) = 0 Then
            Form1.FNAddSoiledbtn2.Text = "Add Soiled"
            Form1.FNAddSoiledbtn2.BackColor = Color.RoyalBlue
        Else
            Form1.FNAddSoiledbtn2.Text = "Soiled Added"
            Form1.FNAddSoiledbtn2.BackColor = Color.Red
        End If
    End Sub
End Class
