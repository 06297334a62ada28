' Declares the form's PowerPacks shape fields, 47 LineShape and 9 RectangleShape, as private
' members of the partial Form1 class. Each is declared WithEvents, so any method of Form1 can
' handle its events with a Handles clause, and those handlers follow the field to a new object
' whenever it is reassigned. None has an initializer, so every field is Nothing until other code
' of the class assigns it.
Imports Microsoft.VisualBasic.PowerPacks

Namespace CaldeZo
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Objectes per Fer el Layer Control"
    ''' <summary>
    ''' Handlers bound through Handles on these fields fire only while the field holds a shape, and
    ''' reading a member before assignment throws NullReferenceException.
    ''' </summary>
    Private WithEvents Line1 As LineShape
    Private WithEvents Line2 As LineShape
    Private WithEvents Line3 As LineShape
    Private WithEvents Line4 As LineShape
    Private WithEvents Line5 As LineShape
    Private WithEvents Line6 As LineShape
    Private WithEvents Line7 As LineShape
    Private WithEvents Line8 As LineShape
    Private WithEvents Line9 As LineShape
    Private WithEvents Line10 As LineShape
    Private WithEvents Line11 As LineShape
    Private WithEvents Line12 As LineShape
    ''' <summary>
    ''' The rectangles sit among the lines, but since no field has an initializer, declaration order
    ''' sets nothing at run time.
    ''' </summary>
    Private WithEvents Rectangle1 As RectangleShape
    Private WithEvents Line13 As LineShape
    Private WithEvents Line14 As LineShape
    Private WithEvents Line15 As LineShape
    Private WithEvents Line16 As LineShape
    Private WithEvents Line17 As LineShape
    Private WithEvents Line18 As LineShape
    Private WithEvents Line19 As LineShape
    Private WithEvents Rectangle2 As RectangleShape
    Private WithEvents Line20 As LineShape
    Private WithEvents Line21 As LineShape
    Private WithEvents Line22 As LineShape
    Private WithEvents Line23 As LineShape
    Private WithEvents Line24 As LineShape
    Private WithEvents Line25 As LineShape
    Private WithEvents Line26 As LineShape
    Private WithEvents Rectangle3 As RectangleShape
    Private WithEvents Line27 As LineShape
    Private WithEvents Line28 As LineShape
    Private WithEvents Rectangle4 As RectangleShape
    Private WithEvents Line29 As LineShape
    Private WithEvents Rectangle5 As RectangleShape
    Private WithEvents Line30 As LineShape
    Private WithEvents Rectangle6 As RectangleShape
    Private WithEvents Line31 As LineShape
    Private WithEvents Rectangle7 As RectangleShape
    Private WithEvents Line32 As LineShape
    Private WithEvents Rectangle8 As RectangleShape
    Private WithEvents Line33 As LineShape
    Private WithEvents Rectangle9 As RectangleShape
    Private WithEvents Line34 As LineShape
    Private WithEvents Line35 As LineShape
    Private WithEvents Line36 As LineShape
    Private WithEvents Line37 As LineShape
    Private WithEvents Line38 As LineShape
    Private WithEvents Line39 As LineShape
    Private WithEvents Line40 As LineShape
    Private WithEvents Line41 As LineShape
    Private WithEvents Line42 As LineShape
    Private WithEvents Line43 As LineShape
    Private WithEvents Line44 As LineShape
    Private WithEvents Line45 As LineShape
    Private WithEvents Line46 As LineShape
    ''' <summary>
    ''' Like the rest, this field is private, so only Form1's own code, across its partial files,
    ''' can reach it.
    ''' </summary>
    Private WithEvents Line47 As LineShape
#End Region

End Class
End Namespace
