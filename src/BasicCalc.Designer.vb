<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BasicCalc
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tbxA As System.Windows.Forms.TextBox
    Friend WithEvents tbxB As System.Windows.Forms.TextBox
    Friend WithEvents tbxC As System.Windows.Forms.TextBox
    Friend WithEvents tbxD As System.Windows.Forms.TextBox
    Friend WithEvents btnClearAll As System.Windows.Forms.Button
    Friend WithEvents btnClearA As System.Windows.Forms.Button
    Friend WithEvents btnClearB As System.Windows.Forms.Button
    Friend WithEvents btnClearC As System.Windows.Forms.Button
    Friend WithEvents btnClearD As System.Windows.Forms.Button
    Friend WithEvents btnSwapAB As System.Windows.Forms.Button
    Friend WithEvents btnSwapCD As System.Windows.Forms.Button
    Friend WithEvents btnAaddB As System.Windows.Forms.Button
    Friend WithEvents btnAminusB As System.Windows.Forms.Button
    Friend WithEvents btnCaddD As System.Windows.Forms.Button
    Friend WithEvents btnCminusD As System.Windows.Forms.Button
    Friend WithEvents btnAtimesB As System.Windows.Forms.Button
    Friend WithEvents btnAdividedbyB As System.Windows.Forms.Button
    Friend WithEvents btnCtimesD As System.Windows.Forms.Button
    Friend WithEvents btnCdividedbyD As System.Windows.Forms.Button
    Friend WithEvents btnSquareA As System.Windows.Forms.Button
    Friend WithEvents btnSqrtA As System.Windows.Forms.Button
    Friend WithEvents btnSquareC As System.Windows.Forms.Button
    Friend WithEvents btnSqrtC As System.Windows.Forms.Button
    Friend WithEvents btnPi1 As System.Windows.Forms.Button
    Friend WithEvents btnPi2 As System.Windows.Forms.Button
    Friend WithEvents btnPi3 As System.Windows.Forms.Button
    Friend WithEvents btnPi4 As System.Windows.Forms.Button
    Friend WithEvents btnClearAaddB As System.Windows.Forms.Button
    Friend WithEvents btnClearAminusB As System.Windows.Forms.Button
    Friend WithEvents btnClearCaddD As System.Windows.Forms.Button
    Friend WithEvents btnClearCminusD As System.Windows.Forms.Button
    Friend WithEvents btnClearAtimesB As System.Windows.Forms.Button
    Friend WithEvents btnClearAdividebyB As System.Windows.Forms.Button
    Friend WithEvents btnClearCtimesD As System.Windows.Forms.Button
    Friend WithEvents btnClearCdividebyD As System.Windows.Forms.Button
    Friend WithEvents btnClearASquared As System.Windows.Forms.Button
    Friend WithEvents btnClearSqrtA As System.Windows.Forms.Button
    Friend WithEvents btnClearCsquared As System.Windows.Forms.Button
    Friend WithEvents btnClearSqrtC As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents lblD As System.Windows.Forms.Label
    Friend WithEvents lbl_A_add_B As System.Windows.Forms.Label
    Friend WithEvents lbl_A_minus_B As System.Windows.Forms.Label
    Friend WithEvents lbl_C_add_D As System.Windows.Forms.Label
    Friend WithEvents lbl_C_minus_D As System.Windows.Forms.Label
    Friend WithEvents lbl_A_times_B As System.Windows.Forms.Label
    Friend WithEvents lbl_A_divideby_B As System.Windows.Forms.Label
    Friend WithEvents lbl_C_times_D As System.Windows.Forms.Label
    Friend WithEvents lbl_C_divideby_D As System.Windows.Forms.Label
    Friend WithEvents lbl_A_squared As System.Windows.Forms.Label
    Friend WithEvents lbl_Sqrt_A As System.Windows.Forms.Label
    Friend WithEvents lbl_C_squared As System.Windows.Forms.Label
    Friend WithEvents lbl_Sqrt_C As System.Windows.Forms.Label
    Friend WithEvents lbl_Copyright As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolTipBasic As System.Windows.Forms.ToolTip
    Friend WithEvents AcopyC As System.Windows.Forms.Button
    Friend WithEvents BcopyC As System.Windows.Forms.Button
    Friend WithEvents AaddBcopyC As System.Windows.Forms.Button
    Friend WithEvents AminusBcopyC As System.Windows.Forms.Button
    Friend WithEvents AtimesBcopyC As System.Windows.Forms.Button
    Friend WithEvents AdividedbyBcopyC As System.Windows.Forms.Button
    Friend WithEvents AsquaredCopyC As System.Windows.Forms.Button
    Friend WithEvents SqrtAcopyC As System.Windows.Forms.Button
    Friend WithEvents CaddDcopyC As System.Windows.Forms.Button
    Friend WithEvents CtimesDcopyC As System.Windows.Forms.Button
    Friend WithEvents CminusDcopyC As System.Windows.Forms.Button
    Friend WithEvents CdividedbyDcopyC As System.Windows.Forms.Button
    Friend WithEvents CsquaredCopyC As System.Windows.Forms.Button
    Friend WithEvents SqrtCcopyC As System.Windows.Forms.Button
    Friend WithEvents AcopyD As System.Windows.Forms.Button
    Friend WithEvents BcopyD As System.Windows.Forms.Button
    Friend WithEvents AaddBcopyD As System.Windows.Forms.Button
    Friend WithEvents AminusBcopyD As System.Windows.Forms.Button
    Friend WithEvents AtimesBcopyD As System.Windows.Forms.Button
    Friend WithEvents AdividedbyBcopyD As System.Windows.Forms.Button
    Friend WithEvents AsquaredCopyD As System.Windows.Forms.Button
    Friend WithEvents SqrtAcopyD As System.Windows.Forms.Button
    Friend WithEvents CaddDcopyD As System.Windows.Forms.Button
    Friend WithEvents CminusDcopyD As System.Windows.Forms.Button
    Friend WithEvents CdividedbyDcopyD As System.Windows.Forms.Button
    Friend WithEvents SqrtCcopyD As System.Windows.Forms.Button
    Friend WithEvents CtimesDcopyD As System.Windows.Forms.Button
    Friend WithEvents CsquaredCopyD As System.Windows.Forms.Button
    Friend WithEvents CcopyA As System.Windows.Forms.Button
    Friend WithEvents DcopyA As System.Windows.Forms.Button
    Friend WithEvents AaddBCopyA As System.Windows.Forms.Button
    Friend WithEvents AminusBcopyA As System.Windows.Forms.Button
    Friend WithEvents CaddDcopyA As System.Windows.Forms.Button
    Friend WithEvents CminusDcopyA As System.Windows.Forms.Button
    Friend WithEvents AtimesBcopyA As System.Windows.Forms.Button
    Friend WithEvents AdividedbyBcopyA As System.Windows.Forms.Button
    Friend WithEvents CtimesDcopyA As System.Windows.Forms.Button
    Friend WithEvents CdividedbyDcopyA As System.Windows.Forms.Button
    Friend WithEvents AsquaredCopyA As System.Windows.Forms.Button
    Friend WithEvents SqrtAcopyA As System.Windows.Forms.Button
    Friend WithEvents CsquaredCopyA As System.Windows.Forms.Button
    Friend WithEvents SqrtCcopyA As System.Windows.Forms.Button
    Friend WithEvents CcopyB As System.Windows.Forms.Button
    Friend WithEvents DcopyB As System.Windows.Forms.Button
    Friend WithEvents AaddBcopyB As System.Windows.Forms.Button
    Friend WithEvents AminusBcopyB As System.Windows.Forms.Button
    Friend WithEvents CaddDcopyB As System.Windows.Forms.Button
    Friend WithEvents CminusDcopyB As System.Windows.Forms.Button
    Friend WithEvents AtimesBcopyB As System.Windows.Forms.Button
    Friend WithEvents AdividedbyBcopyB As System.Windows.Forms.Button
    Friend WithEvents CtimesDcopyB As System.Windows.Forms.Button
    Friend WithEvents CdividedbyDcopyB As System.Windows.Forms.Button
    Friend WithEvents AsquaredCopyB As System.Windows.Forms.Button
    Friend WithEvents SqrtAcopyB As System.Windows.Forms.Button
    Friend WithEvents CsquaredCopyB As System.Windows.Forms.Button
    Friend WithEvents SqrtCcopyB As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnScientific As System.Windows.Forms.Button
    Friend WithEvents CheckBoxMain As System.Windows.Forms.CheckBox

End Class
