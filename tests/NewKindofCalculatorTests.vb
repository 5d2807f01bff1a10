Imports Xunit

''' <summary>
''' Switches between the Basic View and the Equation Calculator View through the default
''' instances that the program itself uses.
''' </summary>
Public Class NewKindofCalculatorTests

    <Fact>
    Public Sub EquationCalculatorButtonSwitchesViewsAndBasicCalculatorButtonSwitchesBack()
        ' The default instances are used because each form's FormClosed handler acts on the other
        ' form's default instance.
        Dim basic = Global.New_Equation_Calculator_2101.My.MyProject.Forms.BasicCalc
        basic.Show()
        ' The box is checked first, so the switch can be seen to clear it and turn the tooltips
        ' off.
        basic.CheckBoxMain.Checked = True
        basic.btnScientific.PerformClick()
        Dim view = Global.New_Equation_Calculator_2101.My.MyProject.Forms.NewKindofCalculator
        Assert.True(view.Visible)
        Assert.False(basic.Visible)
        Assert.False(basic.CheckBoxMain.Checked)
        Assert.False(basic.ToolTipBasic.Active)

        ' Closing the equation view disposes it, and its FormClosed handler shows the basic view
        ' again.
        view.btnBasic.PerformClick()
        Assert.True(view.IsDisposed)
        Assert.True(basic.Visible)
        basic.Close()
    End Sub

    <Fact>
    Public Sub ClosingTheBasicViewClosesTheEquationCalculatorView()
        Dim basic = Global.New_Equation_Calculator_2101.My.MyProject.Forms.BasicCalc
        basic.Show()
        basic.btnScientific.PerformClick()
        Dim view = Global.New_Equation_Calculator_2101.My.MyProject.Forms.NewKindofCalculator
        Assert.True(view.Visible)
        ' BasicCalc's FormClosed handler closes the equation view, so it ends up disposed.
        basic.Close()
        Assert.True(view.IsDisposed)
    End Sub
End Class
