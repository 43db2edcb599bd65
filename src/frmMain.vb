''' <summary>
''' Converts three typed coordinates between two scales and shows the results in three labels. Both
''' calculate buttons read the same three text boxes and check all of them before writing anything.
''' They then derive X and Z by a factor of 8 and pass Y through unchanged. The clear button empties
''' inputs and outputs alike. The Nether fields are scratch values overwritten on each click.
''' </summary>
Public Class frmMain
    Dim NetherX, NetherY, NetherZ As Integer

    Private Sub lblNetherX_Click(sender As Object, e As EventArgs) Handles lblNetherX.Click

    End Sub

    Private Sub lblOverworldX_Click(sender As Object, e As EventArgs) Handles lblOverworldX.Click

    End Sub


    Private Sub lblOverworldX_Click_1(sender As Object, e As EventArgs) Handles lblOverworldX.Click

    End Sub

    Private Sub btnCalcNROW_Click(sender As Object, e As EventArgs) Handles btnCalcNROW.Click
        ' CInt throws on empty or non-numeric text, so no output changes until every box holds
        ' a number.
        If Not (IsNumeric(txtNetherX.Text) And IsNumeric(txtNetherY.Text) And IsNumeric(txtNetherZ.Text)) Then
            MessageBox.Show("Enter a number in each box.", Text)
            Return
        End If
        ' CInt rounds fractional text to the nearest integer, with halves going to even, so 2.5
        ' becomes 2 before scaling.
        NetherX = CInt(txtNetherX.Text)
        ' The product is an integer, so Floor changes nothing: 12 gives 96. Inputs beyond about
        ' 268 million overflow and throw.
        lblOverworldX.Text = CStr(Math.Floor(NetherX * 8))

        NetherY = CInt(txtNetherY.Text)
        ' Height is copied as typed, once CInt has accepted it.
        lblOverworldY.Text = txtNetherY.Text
        NetherZ = CInt(txtNetherZ.Text)
        lblOverworldZ.Text = CStr(Math.Floor(NetherZ * 8))
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        ' Emptying the boxes means either calculate button will refuse to run until new numbers
        ' are entered.
        txtNetherX.Text = String.Empty
        txtNetherY.Text = String.Empty
        txtNetherZ.Text = String.Empty

        lblOverworldX.Text = String.Empty
        lblOverworldY.Text = String.Empty
        lblOverworldZ.Text = String.Empty
    End Sub

    Private Sub btnCalcOWNR_Click(sender As Object, e As EventArgs) Handles btnCalcOWNR.Click
        If Not (IsNumeric(txtNetherX.Text) And IsNumeric(txtNetherY.Text) And IsNumeric(txtNetherZ.Text)) Then
            MessageBox.Show("Enter a number in each box.", Text)
            Return
        End If
        NetherX = CInt(txtNetherX.Text)
        ' Double division lets Math.Floor round toward negative infinity: 12 gives 1, -3 gives -1,
        ' not 0.
        lblOverworldX.Text = CStr(Math.Floor(NetherX / 8.0))

        NetherY = CInt(txtNetherY.Text)
        lblOverworldY.Text = txtNetherY.Text
        NetherZ = CInt(txtNetherZ.Text)
        lblOverworldZ.Text = CStr(Math.Floor(NetherZ / 8.0))

    End Sub

    Private Sub lblOverworldY_Click(sender As Object, e As EventArgs) Handles lblOverworldY.Click

    End Sub
End Class
