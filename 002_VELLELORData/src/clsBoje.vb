' Holds a fixed palette of System.Drawing colors: one public shared base color and several private
' per-instance colors.
Imports System.Drawing
Public Class clsBoje
    ''' <summary>
    ''' Bazna boja
    ''' </summary>
    Public Shared BaseColor As Color = Color.FromArgb(255, 128, 128, 255)

    Private BackColor As Color = Color.FromArgb(255, 224, 224, 224)
    ''' <summary>
    ''' Alpha 185 of 255 makes this color partly transparent.
    ''' </summary>
    Private PressColor As Color = Color.FromArgb(185, 255, 255, 163)
    Private SelectColor As Color = Color.FromArgb(255, 255, 192, 128)
    Private BackDropColor As Color = Color.FromArgb(255, 192, 192, 255)
    Private PrviRedColor As Color = Color.FromArgb(255, 192, 192, 255)
    Private DrugiRedColor As Color = Color.FromArgb(255, 172, 172, 255)

    ''' <summary>
    ''' Both highlight colors use alpha 100, so they tint what lies beneath rather than cover it.
    ''' </summary>
    Private ListHighlightColor As Color = Color.FromArgb(100, 255, 128, 0)
    Private FontHighlightColor As Color = Color.FromArgb(100, 255, 255, 255)

End Class
