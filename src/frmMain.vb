''' <summary>
''' Scores fifteen criterion marks plus an "other" amount, showing section totals and a grand score.
''' Clear resets every box to its default; Calculate checks the marks, sums each section and writes
''' the labels only once every conversion succeeds.
''' </summary>
Public Class frmMain

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Resetting to 5, the top mark, makes Calculate straight after Clear give the maximum
        ' score.
        txtOP1.Text = 5
        txtOP2.Text = 5
        txtOP3.Text = 5
        txtOP4.Text = 5
        txtOP5.Text = 5
        txtOP6.Text = 5

        txtID1.Text = 5
        txtID2.Text = 5

        txtIO1.Text = 5
        txtIO2.Text = 5
        txtIO3.Text = 5
        txtIO4.Text = 5

        txtPE1.Text = 5
        txtPE2.Text = 5
        txtPE3.Text = 5

        ' Other starts at 0 so it adds nothing until edited.
        txtOther.Text = 0

        lblPE.Text = String.Empty
        lblID.Text = String.Empty
        lblIO.Text = String.Empty
        lblOP.Text = String.Empty
        lblOther.Text = String.Empty
        lblScore.Text = String.Empty
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        'Declare Variables
        Dim op As Integer
        Dim id As Integer
        Dim io As Integer
        Dim pe As Integer
        Dim other As Integer
        Dim score As Integer

        ' A failed conversion, or a criterion mark outside 0 to 5, jumps to the Catch before any
        ' label is written, so the previous totals stay on screen.
        Try
            ' These fifteen boxes must match those summed below, or one escapes validation.
            For Each box In {txtOP1, txtOP2, txtOP3, txtOP4, txtOP5, txtOP6, txtID1, txtID2, txtIO1, txtIO2, txtIO3, txtIO4, txtPE1, txtPE2, txtPE3}
                If CInt(box.Text) < 0 OrElse CInt(box.Text) > 5 Then Throw New ArgumentOutOfRangeException(box.Name)
            Next
            'Calculation Area
            op = CInt(txtOP1.Text) + CInt(txtOP2.Text) + CInt(txtOP3.Text) + CInt(txtOP4.Text) + CInt(txtOP5.Text) + CInt(txtOP6.Text)
            ' ID and PE are doubled, so all-5 marks give sections of 30, 20, 20 and 30.
            id = (CInt(txtID1.Text) + CInt(txtID2.Text)) * 2
            io = CInt(txtIO1.Text) + CInt(txtIO2.Text) + CInt(txtIO3.Text) + CInt(txtIO4.Text)
            pe = (CInt(txtPE1.Text) + CInt(txtPE2.Text) + CInt(txtPE3.Text)) * 2
            ' Other has no range check; non-numeric text still reaches the Catch.
            other = txtOther.Text
            ' Example: all marks 5 and other 0 gives 100.
            score = op + id + io + pe + other

            'Output
            lblOP.Text = op.ToString
            lblID.Text = id.ToString
            lblIO.Text = io.ToString
            lblPE.Text = pe.ToString
            lblOther.Text = other.ToString
            lblScore.Text = score.ToString
        Catch ex As Exception
            MessageBox.Show("Input must be in the form of a number from 0 to 5 (Please see the table below)", "ERROR")
        End Try
        
    End Sub
End Class
