' Drives a calculator form in which boxes A and B feed one set of operation buttons, C and D feed
' another, and each operation button shows its own result as its caption. Every operation handler
' parses its boxes with Double.Parse, writes each box back in grouped form, computes, and then
' picks fixed or scientific formatting by comparing the result with a threshold. Parse failures
' are caught and reported by message box, and the caption keeps its old result. The clear, copy
' and swap handlers only move or empty text, and the two swaps park values in Label1 to Label4,
' which Clear All also empties. A timer refreshes the date and time labels.
Partial Public Class BasicCalc
    Inherits System.Windows.Forms.Form

#Region "Timer"
    ''' <summary>
    ''' Updates the labels only while the timer's interval is exactly 1000 ms; at any other interval
    ''' the ticks still arrive but the labels keep their last text. Both strings use the VB named
    ''' formats, so their layout follows the current culture.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If Timer1.Interval = 1000 Then
            lblDate.Text = Format(Now, "Long Date")
            lblTime.Text = Format(Now, "Long Time")
        End If
    End Sub
    ''' <summary>
    ''' Adds A and B and shows the sum as this button's caption. Each box is parsed and at once
    ''' rewritten in grouped form, A before B, so if B fails to parse, A already shows its
    ''' reformatted value. The rewrite rounds to eight decimals: 0.123456789 becomes 0.12345679, and
    ''' a later click parses that rounded text. Double.Parse accepts the group separators that
    ''' Format wrote, so repeated clicks keep working.
    ''' </summary>
    Private Sub btnAaddB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAaddB.Click

        Try
            Dim Avalue, Bvalue As Double

            Avalue = Double.Parse(tbxA.Text)
            tbxA.Text = Format(Avalue, "#,##0.########")
            Bvalue = Double.Parse(tbxB.Text)
            tbxB.Text = Format(Bvalue, "#,##0.########")

            Avalue = Avalue + Bvalue
            ' Results below 1E+23 get grouped fixed notation, and anything else, such as 2E+23, is
            ' shown as 2E+23. The comparison is signed, so a large negative sum still takes the
            ' fixed branch. The subtract handler for A and B shares this 1E+23 limit, while the
            ' other operations switch at 1E+19.
            If Avalue < Double.Parse("100000000000000000000000") Then
                btnAaddB.Text = Format(Avalue, "#,##0.########")
            Else : btnAaddB.Text = Format(Avalue, "0.##########E+0")
            End If

        Catch ex As Exception
            ' A box that is empty or holds no number, such as letters, gets a message. The
            ' button's previous result stays in place.
            If Not IsNumeric(tbxA.Text) Or Not IsNumeric(tbxB.Text) Then
                ' The message appears only when IsNumeric rejects a box; if both texts pass
                ' IsNumeric yet the parse or format still threw, the exception ends here with no
                ' message.
                MsgBox("You must enter a number in Window A and Window B.", MsgBoxStyle.OkOnly)
            End If
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same parse, reformat and limit sequence as the add handler, with B subtracted from
    ''' A; 5 minus 8 shows -3.
    ''' </summary>
    Private Sub btnAminusB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAminusB.Click

        Try
            Dim Avalue, Bvalue As Double

            Avalue = Double.Parse(tbxA.Text)
            tbxA.Text = Format(Avalue, "#,##0.########")
            Bvalue = Double.Parse(tbxB.Text)
            tbxB.Text = Format(Bvalue, "#,##0.########")

            Avalue = Avalue - Bvalue
            If Avalue < Double.Parse("100000000000000000000000") Then
                btnAminusB.Text = Format(Avalue, "#,##0.########")
            Else : btnAminusB.Text = Format(Avalue, "0.##########E+0")
            End If

        Catch ex As Exception
            If Not IsNumeric(tbxA.Text) Or Not IsNumeric(tbxB.Text) Then
                MsgBox("You must enter a number in Window A and Window B.", MsgBoxStyle.OkOnly)

            End If
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Repeats the A and B pattern on boxes C and D, with the result shown in this button's
    ''' caption.
    ''' </summary>
    Private Sub btnCaddD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCaddD.Click

        Try
            Dim Cvalue, Dvalue As Double

            Cvalue = Double.Parse(tbxC.Text)
            tbxC.Text = Format(Cvalue, "#,##0.########")
            Dvalue = Double.Parse(tbxD.Text)
            tbxD.Text = Format(Dvalue, "#,##0.########")

            Cvalue = Cvalue + Dvalue
            ' Here the switch to scientific notation happens at 1E+19, so 5E+18 plus 5E+18 gives
            ' exactly 1E+19, fails the less-than test, and shows as 1E+19 rather than a grouped
            ' integer.
            If Cvalue < Double.Parse("10000000000000000000.0") Then
                btnCaddD.Text = Format(Cvalue, "#,##0.########")
            Else : btnCaddD.Text = Format(Cvalue, "0.##########E+0")
            End If

        Catch ex As Exception
            ' An empty box fails IsNumeric, so clicking with C or D blank produces this message.
            If Not IsNumeric(tbxC.Text) Or Not IsNumeric(tbxD.Text) Then
                MsgBox("You must enter a number in Window C and Window D.", MsgBoxStyle.OkOnly)

            End If
        Finally
        End Try

    End Sub
    ''' <summary>
    ''' Subtracts D from C under the 1E+19 limit; a negative result, however large its magnitude,
    ''' never reaches the scientific branch.
    ''' </summary>
    Private Sub btnCminusD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCminusD.Click
        Try
            Dim Cvalue, Dvalue As Double

            Cvalue = Double.Parse(tbxC.Text)
            tbxC.Text = Format(Cvalue, "#,##0.########")
            Dvalue = Double.Parse(tbxD.Text)
            tbxD.Text = Format(Dvalue, "#,##0.########")

            Cvalue = Cvalue - Dvalue
            If Cvalue < Double.Parse("10000000000000000000.0") Then
                btnCminusD.Text = Format(Cvalue, "#,##0.########")
            Else : btnCminusD.Text = Format(Cvalue, "0.##########E+0")
            End If

        Catch ex As Exception
            If Not IsNumeric(tbxC.Text) Or Not IsNumeric(tbxD.Text) Then
                MsgBox("You must enter a number in Window C and Window D.", MsgBoxStyle.OkOnly)

            End If
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Multiplies A by B. For example, 1E+10 times 1E+10 gives 1E+20, which is past the 1E+19 limit
    ''' and is shown as 1E+20.
    ''' </summary>
    Private Sub btnAtimesB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAtimesB.Click

        Try
            Dim Avalue, Bvalue As Double

            Avalue = Double.Parse(tbxA.Text)
            tbxA.Text = Format(Avalue, "#,##0.########")
            Bvalue = Double.Parse(tbxB.Text)
            tbxB.Text = Format(Bvalue, "#,##0.########")

            Avalue = Avalue * Bvalue
            If Avalue < Double.Parse("10000000000000000000.0") Then
                btnAtimesB.Text = Format(Avalue, "#,##0.########")
            Else : btnAtimesB.Text = Format(Avalue, "0.##########E+0")
            End If

        Catch ex As Exception
            If Not IsNumeric(tbxA.Text) Or Not IsNumeric(tbxB.Text) Then
                MsgBox("You must enter a number in Window A and Window B.", MsgBoxStyle.OkOnly)

            End If
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Divides A by B after both boxes are parsed and rewritten, so the rewrite happens even when
    ''' the division is refused.
    ''' </summary>
    Private Sub btnAdividedbyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdividedbyB.Click

        Try
            Dim Avalue, Bvalue As Double

            Avalue = Double.Parse(tbxA.Text)
            tbxA.Text = Format(Avalue, "#,##0.########")
            Bvalue = Double.Parse(tbxB.Text)
            tbxB.Text = Format(Bvalue, "#,##0.########")


            ' if B = 0, then no division permitted by 0

            If Bvalue = 0 Then
                ' Double division by zero would not throw; it would yield infinity or NaN, so this
                ' test is what keeps such a value out of the caption. A B of -0 also equals 0 and
                ' lands here.
                btnAdividedbyB.Text = "No division by 0"
            Else
                Avalue = Avalue / Bvalue
                If Avalue < Double.Parse("10000000000000000000.0") Then
                    btnAdividedbyB.Text = Format(Avalue, "#,##0.########")
                ElseIf Avalue >= Double.Parse("10000000000000000000.0") Then
                    btnAdividedbyB.Text = Format(Avalue, "0.##########E+0")
                End If
            End If

        Catch ex As Exception
            If Not IsNumeric(tbxA.Text) Or Not IsNumeric(tbxB.Text) Then
                MsgBox("You must enter a number in Window A and Window B.", MsgBoxStyle.OkOnly)

            End If
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Multiplies C by D with the same 1E+19 switch as the A times B handler.
    ''' </summary>
    Private Sub btnCtimesD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCtimesD.Click

        Try
            Dim Cvalue, Dvalue As Double

            Cvalue = Double.Parse(tbxC.Text)
            tbxC.Text = Format(Cvalue, "#,##0.########")
            Dvalue = Double.Parse(tbxD.Text)
            tbxD.Text = Format(Dvalue, "#,##0.########")

            Cvalue = Cvalue * Dvalue
            If Cvalue < Double.Parse("10000000000000000000.0") Then
                btnCtimesD.Text = Format(Cvalue, "#,##0.########")
            Else : btnCtimesD.Text = Format(Cvalue, "0.##########E+0")
            End If

        Catch ex As Exception
            If Not IsNumeric(tbxC.Text) Or Not IsNumeric(tbxD.Text) Then
                MsgBox("You must enter a number in Window C and Window D.", MsgBoxStyle.OkOnly)

            End If
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Mirrors the A divided by B handler on C and D, including the zero test made before dividing.
    ''' </summary>
    Private Sub btnCdividedbyD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCdividedbyD.Click

        Try
            Dim Cvalue, Dvalue As Double

            Cvalue = Double.Parse(tbxC.Text)
            tbxC.Text = Format(Cvalue, "#,##0.########")
            Dvalue = Double.Parse(tbxD.Text)
            tbxD.Text = Format(Dvalue, "#,##0.########")

            If Dvalue = 0 Then
                btnCdividedbyD.Text = "No division by 0."
            Else
                Cvalue = Cvalue / Dvalue
                If Cvalue < Double.Parse("10000000000000000000.0") Then
                    btnCdividedbyD.Text = Format(Cvalue, "#,##0.########")
                ElseIf Cvalue >= Double.Parse("10000000000000000000.0") Then
                    btnCdividedbyD.Text = Format(Cvalue, "0.##########E+0")
                End If
            End If

        Catch ex As Exception
            If Not IsNumeric(tbxC.Text) Or Not IsNumeric(tbxD.Text) Then
                MsgBox("You must enter a number in Window C and Window D.", MsgBoxStyle.OkOnly)

            End If
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Squares A by multiplying it by itself, so a negative input gives a positive square (-3 gives
    ''' 9), and inputs from about 3.2E+9 upward reach the 1E+19 limit.
    ''' </summary>
    Private Sub btnSquareA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSquareA.Click
        Try
            Dim Avalue As Double

            Avalue = Double.Parse(tbxA.Text)
            tbxA.Text = Format(Avalue, "#,##0.########")

            Avalue = Avalue * Avalue
            If Avalue < Double.Parse("10000000000000000000.0") Then
                btnSquareA.Text = Format(Avalue, "#,##0.########")
            Else : btnSquareA.Text = Format(Avalue, "0.##########E+0")
            End If

        Catch ex As Exception
            ' An empty or unparsable box gets a message, and the old result stays.
            If Not IsNumeric(tbxA.Text) Then
                MsgBox("You must enter a number in Window A.", MsgBoxStyle.OkOnly)
            End If
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Math.Sqrt of a negative number returns NaN rather than throwing, so the catch block is not
    ''' reached. NaN fails the less-than test and takes the Else branch, and the caption shows the
    ''' culture's NaN symbol.
    ''' </summary>
    Private Sub btnSqrtA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSqrtA.Click
        Try
            Dim Avalue As Double

            Avalue = Double.Parse(tbxA.Text)
            tbxA.Text = Format(Avalue, "#,##0.########")

            'Square Root 10 = 3.16227766

            Avalue = Math.Sqrt(Avalue)
            ' The root exceeds 1E+19 only when A exceeds 1E+38, so for most inputs the grouped
            ' branch with up to eight decimals applies.
            If Avalue < Double.Parse("10000000000000000000.0") Then
                btnSqrtA.Text = Format(Avalue, "#,##0.########")
            Else : btnSqrtA.Text = Format(Avalue, "0.##########E+0")
            End If

        Catch ex As Exception
            If Not IsNumeric(tbxA.Text) Then
                MsgBox("You must enter a number in Window A.", MsgBoxStyle.OkOnly)
            End If
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Squares C the same way as A, with the same 1E+19 switch.
    ''' </summary>
    Private Sub btnSquareC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSquareC.Click
        Try
            Dim Cvalue As Double

            Cvalue = Double.Parse(tbxC.Text)
            tbxC.Text = Format(Cvalue, "#,##0.########")

            Cvalue = Cvalue * Cvalue
            If Cvalue < Double.Parse("10000000000000000000.0") Then
                btnSquareC.Text = Format(Cvalue, "#,##0.########")
            Else : btnSquareC.Text = Format(Cvalue, "0.##########E+0")
            End If

        Catch ex As Exception
            If Not IsNumeric(tbxC.Text) Then
                MsgBox("You must enter a number in Window C.", MsgBoxStyle.OkOnly)
            End If
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Takes the square root of C; as with A, a negative C gives NaN without an exception, so no
    ''' message box is shown.
    ''' </summary>
    Private Sub btnSqrtC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSqrtC.Click

        Try
            Dim Cvalue As Double

            Cvalue = Double.Parse(tbxC.Text)
            tbxC.Text = Format(Cvalue, "#,##0.########")

            Cvalue = Math.Sqrt(Cvalue)
            If Cvalue < Double.Parse("10000000000000000000.0") Then
                btnSqrtC.Text = Format(Cvalue, "#,##0.########")
            Else : btnSqrtC.Text = Format(Cvalue, "0.##########E+0")
            End If

        Catch ex As Exception
            If Not IsNumeric(tbxC.Text) Then
                MsgBox("You must enter a number in Window C.", MsgBoxStyle.OkOnly)

            End If
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Puts pi into A as raw ToString output without grouping; the next operation on A parses it
    ''' and rewrites it as 3.14159265.
    ''' </summary>
    Private Sub btnPi1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPi1.Click
        ' ToString in .NET Framework shows 15 significant digits, so the box gets 3.14159265358979.

        '3.14159265358979323846

        tbxA.Text = Math.PI.ToString

    End Sub

    ''' <summary>
    ''' Fills box B with pi in the same raw form.
    ''' </summary>
    Private Sub btnPi2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPi2.Click
        tbxB.Text = Math.PI.ToString
    End Sub

    ''' <summary>
    ''' Fills box C with pi in the same raw form.
    ''' </summary>
    Private Sub btnPi3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPi3.Click
        tbxC.Text = Math.PI.ToString
    End Sub

    ''' <summary>
    ''' Fills box D with pi in the same raw form.
    ''' </summary>
    Private Sub btnPi4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPi4.Click
        tbxD.Text = Math.PI.ToString
    End Sub
#End Region


#Region "Clears"
    ''' <summary>
    ''' Empties all four input boxes, all twelve result captions and the four swap labels, but
    ''' leaves the date and time labels alone.
    ''' </summary>
    Private Sub btnClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAll.Click
        tbxA.Text = ""
        tbxB.Text = ""
        tbxC.Text = ""
        tbxD.Text = ""

        btnAaddB.Text = ""
        btnAminusB.Text = ""
        btnAtimesB.Text = ""
        btnAdividedbyB.Text = ""

        btnCaddD.Text = ""
        btnCminusD.Text = ""
        btnCtimesD.Text = ""
        btnCdividedbyD.Text = ""

        btnSquareA.Text = ""
        btnSquareC.Text = ""
        btnSqrtA.Text = ""
        btnSqrtC.Text = ""

        Label1.Text = ""
        Label2.Text = ""
        Label3.Text = ""
        Label4.Text = ""
    End Sub
    ''' <summary>
    ''' Each single clear from here on empties exactly one box or caption and leaves the swap labels
    ''' untouched.
    ''' </summary>
    Private Sub btnClearA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearA.Click
        tbxA.Text = ""
    End Sub

    Private Sub btnClearB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearB.Click
        tbxB.Text = ""
    End Sub

    Private Sub btnClearC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearC.Click
        tbxC.Text = ""
    End Sub

    Private Sub btnClearD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearD.Click
        tbxD.Text = ""
    End Sub

    ''' <summary>
    ''' Clears only the A plus B caption; the input boxes keep their values.
    ''' </summary>
    Private Sub btnClearAaddB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAaddB.Click
        btnAaddB.Text = ""
    End Sub

    Private Sub btnClearAminusB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAminusB.Click
        btnAminusB.Text = ""
    End Sub

    Private Sub btnClearCaddD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearCaddD.Click
        btnCaddD.Text = ""
    End Sub

    Private Sub btnClearCminusD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearCminusD.Click
        btnCminusD.Text = ""
    End Sub

    Private Sub btnClearAtimesB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAtimesB.Click
        btnAtimesB.Text = ""
    End Sub

    Private Sub btnClearAdividebyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAdividebyB.Click
        btnAdividedbyB.Text = ""
    End Sub

    Private Sub btnClearCtimesD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearCtimesD.Click
        btnCtimesD.Text = ""
    End Sub

    Private Sub btnClearCdividebyD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearCdividebyD.Click
        btnCdividedbyD.Text = ""
    End Sub

    ''' <summary>
    ''' Clears only the square of A caption.
    ''' </summary>
    Private Sub btnClearAsquared_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearASquared.Click
        btnSquareA.Text = ""
    End Sub

    Private Sub btnClearSqrtA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSqrtA.Click
        btnSqrtA.Text = ""
    End Sub

    Private Sub btnClearCsquared_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearCsquared.Click
        btnSquareC.Text = ""
    End Sub

    ''' <summary>
    ''' Clears only the square root of C caption.
    ''' </summary>
    Private Sub btnClearSqrtC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSqrtC.Click
        btnSqrtC.Text = ""
    End Sub
#End Region

#Region "Swaps, Copies"
    ''' <summary>
    ''' Swaps A and B by using Label1 and Label2 as holding slots. Both labels are written before
    ''' either box, which keeps the first value from being overwritten before it is saved. The
    ''' labels then keep the swapped texts until Clear All.
    ''' </summary>
    Private Sub btnSwapAB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSwapAB.Click
        Label1.Text = tbxB.Text
        Label2.Text = tbxA.Text

        tbxA.Text = Label1.Text
        tbxB.Text = Label2.Text

    End Sub

    ''' <summary>
    ''' Swaps C and D in the same way through Label3 and Label4. The text moves unparsed, so a blank
    ''' or non-numeric box swaps as it is.
    ''' </summary>
    Private Sub btnSwapCD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSwapCD.Click

        Label3.Text = tbxD.Text
        Label4.Text = tbxC.Text

        tbxC.Text = Label3.Text
        tbxD.Text = Label4.Text

    End Sub

    ''' <summary>
    ''' Copies A's raw text into C with no parsing or reformatting; an empty A empties C.
    ''' </summary>
    Private Sub AcopyC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcopyC.Click
        tbxC.Text = tbxA.Text
    End Sub

    ''' <summary>
    ''' Copies A's raw text into D unparsed.
    ''' </summary>
    Private Sub AcopyD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcopyD.Click
        tbxD.Text = tbxA.Text
    End Sub

    ''' <summary>
    ''' Copies B's raw text into C unparsed.
    ''' </summary>
    Private Sub BcopyC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BcopyC.Click
        tbxC.Text = tbxB.Text
    End Sub
#End Region


End Class
