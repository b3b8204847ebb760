' Stand-in for the outside ZBobb.AlphaBlendTextBox control, which no registry serves: a plain
' TextBox that keeps the BackAlpha the form sets. The box is drawn opaque in its BackColor.
Namespace Global.ZBobb

    Public Class AlphaBlendTextBox
        Inherits System.Windows.Forms.TextBox

        Public Property BackAlpha As Integer

    End Class

End Namespace
