Imports System.Drawing

' Stand-in for the outside GradientControls.ColorTrackBar control, which no registry serves: the
' framework's TrackBar, which the user drags and which raises Scroll, with the look properties and
' enums that the form sets. The bar colour becomes the back colour; the other look values are kept.
Namespace Global.GradientControls

    Public Enum Orientations
        horizontal
    End Enum

    Public Enum CornerStyles
        control
    End Enum

    Public Enum Poles
        two
    End Enum

    Public Class ColorTrackBar
        Inherits System.Windows.Forms.TrackBar

        Public Sub New()
            AutoSize = False
            TickStyle = System.Windows.Forms.TickStyle.None
        End Sub

        Public Property BarColor As Color
            Get
                Return BackColor
            End Get
            Set(ByVal value As Color)
                BackColor = value
            End Set
        End Property

        Public Property BarBorderColor As Color
        Public Property BarOrientation As Orientations
        Public Property ControlCornerStyle As CornerStyles
        Public Property MaximumValueSide As Poles
        Public Property TrackerBorderColor As Color
        Public Property TrackerColor As Color
        Public Property TrackerSize As Integer

    End Class

End Namespace
