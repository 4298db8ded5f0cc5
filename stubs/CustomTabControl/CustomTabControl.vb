' Stand-in for System.Windows.Forms.CustomTabControl, an outside tab control that is not available
' here. FrmEstimateReg and FrmSalesReg use it as a plain TabControl: SelectedTab, the
' SelectedIndexChanged event, and a BackColor that may be set to Color.Transparent. Only that is
' provided: a TabControl that keeps the BackColor it is given (the base TabControl ignores it) and
' accepts a transparent one.
Namespace Global.System.Windows.Forms

    Public Class CustomTabControl
        Inherits TabControl

        Private cBackColor As Color = Color.Empty

        Public Sub New()
            MyBase.New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Overrides Property BackColor() As Color
            Get
                If cBackColor.IsEmpty Then
                    Return MyBase.BackColor
                End If
                Return cBackColor
            End Get
            Set(ByVal value As Color)
                cBackColor = value
                Invalidate()
            End Set
        End Property

    End Class

End Namespace
