Public Class NewKindofCalculator

    ''' <summary>
    ''' Goes back to the Basic View by closing this view.
    ''' </summary>
    Private Sub btnBasic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBasic.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' btnScientific_Click hid the Basic View; it is shown again so the program does not run on
    ''' with no window.
    ''' </summary>
    Private Sub NewKindofCalculator_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        BasicCalc.Show()
    End Sub
End Class
