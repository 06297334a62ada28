Imports System.DirectoryServices
Imports System.Security.Cryptography
Imports System.Management
Imports System.Web

Namespace CaldeZo
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declares the form's line and rectangle shape fields, typed from the Visual Basic PowerPacks
    ''' shape library, so that every part of the partial Form1 class can reach them by name. Each
    ''' field is WithEvents, so a method in Form1 can attach to a shape's events with a Handles
    ''' clause that names the field. Each field starts as Nothing, so a shape must be assigned
    ''' before its members are used or its events can fire.
    ''' </summary>
    Private WithEvents LineShape110 As PowerPacks.LineShape
    Private WithEvents LineShape211 As PowerPacks.LineShape
    Private WithEvents LineShape311 As PowerPacks.LineShape
    ''' <summary>
    ''' Rectangle fields are mixed in with the line fields, and the numbers in the names are not
    ''' sequential. Look a shape up by its exact field name rather than by its position in this
    ''' list.
    ''' </summary>
    Private WithEvents RectangleShape1 As PowerPacks.RectangleShape
    ''' <summary>
    ''' Assigning a new instance to a WithEvents field moves every Handles-bound handler from the
    ''' old shape to the new one, so replacing a shape at run time keeps its handlers wired.
    ''' </summary>
    Private WithEvents LineShape410 As PowerPacks.LineShape
    Private WithEvents LineShape56 As PowerPacks.LineShape
    Private WithEvents LineShape63 As PowerPacks.LineShape
    Private WithEvents LineShape73 As PowerPacks.LineShape
    Private WithEvents LineShape83 As PowerPacks.LineShape
    Private WithEvents LineShape93 As PowerPacks.LineShape
    Private WithEvents LineShape105 As PowerPacks.LineShape
    Private WithEvents LineShape115 As PowerPacks.LineShape
    Private WithEvents LineShape125 As PowerPacks.LineShape
    Private WithEvents LineShape133 As PowerPacks.LineShape
    Private WithEvents LineShape143 As PowerPacks.LineShape
    Private WithEvents LineShape154 As PowerPacks.LineShape
    Private WithEvents LineShape164 As PowerPacks.LineShape
    Private WithEvents LineShape173 As PowerPacks.LineShape
    ''' <summary>
    ''' These fields are Private, so code outside Form1 cannot reach the shapes directly and must go
    ''' through members that Form1 exposes.
    ''' </summary>
    Private WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Private WithEvents LineShape183 As PowerPacks.LineShape
    Private WithEvents LineShape19 As PowerPacks.LineShape
    Private WithEvents LineShape20 As PowerPacks.LineShape
    Private WithEvents LineShape21 As PowerPacks.LineShape
    Private WithEvents LineShape22 As PowerPacks.LineShape
    Private WithEvents LineShape23 As PowerPacks.LineShape
    Private WithEvents LineShape24 As PowerPacks.LineShape
    Private WithEvents LineShape25 As PowerPacks.LineShape
    Private WithEvents RectangleShape3 As PowerPacks.RectangleShape
    Private WithEvents LineShape26 As PowerPacks.LineShape
    Private WithEvents LineShape27 As PowerPacks.LineShape
    Private WithEvents LineShape28 As PowerPacks.LineShape
    ''' <summary>
    ''' A rectangle shape has an area with a fill and a border, while a line shape is defined by its
    ''' two end points, so the field's type decides which drawing members are available.
    ''' </summary>
    Private WithEvents RectangleShape4 As PowerPacks.RectangleShape
    Private WithEvents RectangleShape5 As PowerPacks.RectangleShape
    Private WithEvents LineShape29 As PowerPacks.LineShape
    Private WithEvents LineShape30 As PowerPacks.LineShape
    Private WithEvents LineShape31 As PowerPacks.LineShape
    Private WithEvents LineShape32 As PowerPacks.LineShape
    Private WithEvents LineShape33 As PowerPacks.LineShape
    Private WithEvents LineShape34 As PowerPacks.LineShape
    Private WithEvents RectangleShape6 As PowerPacks.RectangleShape
    Private WithEvents LineShape35 As PowerPacks.LineShape
    Private WithEvents LineShape36 As PowerPacks.LineShape
    Private WithEvents LineShape37 As PowerPacks.LineShape
    Private WithEvents LineShape38 As PowerPacks.LineShape
    Private WithEvents LineShape39 As PowerPacks.LineShape
    Private WithEvents LineShape40 As PowerPacks.LineShape
    Private WithEvents LineShape41 As PowerPacks.LineShape
    Private WithEvents LineShape42 As PowerPacks.LineShape
    Private WithEvents LineShape43 As PowerPacks.LineShape
    Private WithEvents LineShape44 As PowerPacks.LineShape
    Private WithEvents LineShape45 As PowerPacks.LineShape
    Private WithEvents LineShape46 As PowerPacks.LineShape
    ''' <summary>
    ''' Setting a WithEvents field to Nothing detaches its Handles-bound handlers, so clearing a
    ''' shape also stops its events from reaching Form1.
    ''' </summary>
    Private WithEvents RectangleShape7 As PowerPacks.RectangleShape
    Private WithEvents LineShape47 As PowerPacks.LineShape
    ''' <summary>
    ''' A shape added after LineShape48 needs its own WithEvents declaration before any Handles
    ''' clause can refer to it.
    ''' </summary>
    Private WithEvents LineShape48 As PowerPacks.LineShape
End Class
End Namespace
