' Declares, as part of the one partial form class, fields for Visual Basic PowerPacks line and
' rectangle shapes. Because each is declared WithEvents, any method of the class can handle its
' events with a Handles clause naming the field, and assigning a different shape to the field
' moves those handlers onto it. Declaring the fields creates no shapes: each stays Nothing until
' an instance is assigned, and a shape draws only once it sits in a ShapeContainer's Shapes
' collection.
Imports System.Net.Mail
Imports System.Web
Imports System.Management
Imports System.Data.SqlClient
Imports System.Globalization.CultureInfo
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Data.OleDb

Namespace CaldeZo
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each LineShape is a segment between two points; being Private, these fields are reachable
    ''' only from Form1's own partial parts, and any Handles clause naming one depends on the
    ''' WithEvents keyword staying.
    ''' </summary>
    Private WithEvents LineShape111 As LineShape
    Private WithEvents LineShape210 As LineShape
    Private WithEvents LineShape310 As LineShape
    Private WithEvents LineShape49 As LineShape
    Private WithEvents LineShape52 As LineShape
    Private WithEvents LineShape62 As LineShape
    Private WithEvents LineShape72 As LineShape
    Private WithEvents LineShape82 As LineShape
    Private WithEvents LineShape92 As LineShape
    Private WithEvents LineShape102 As LineShape
    Private WithEvents LineShape112 As LineShape
    Private WithEvents LineShape122 As LineShape
    Private WithEvents LineShape134 As LineShape
    Private WithEvents LineShape144 As LineShape
    Private WithEvents LineShape155 As LineShape
    Private WithEvents LineShape165 As LineShape
    Private WithEvents LineShape175 As LineShape
    ''' <summary>
    ''' RectangleShape fields sit among the line fields with no grouping by type; reading any of
    ''' them before assignment throws NullReferenceException.
    ''' </summary>
    Private WithEvents RectangleShape18 As RectangleShape
    Private WithEvents LineShape195 As LineShape
    Private WithEvents LineShape205 As LineShape
    Private WithEvents LineShape214 As LineShape
    Private WithEvents LineShape225 As LineShape
    Private WithEvents LineShape235 As LineShape
    Private WithEvents RectangleShape242 As RectangleShape
    Private WithEvents LineShape265 As LineShape
    Private WithEvents LineShape275 As LineShape
    Private WithEvents LineShape285 As LineShape
    Private WithEvents LineShape2910 As LineShape
    Private WithEvents LineShape307 As LineShape
    Private WithEvents RectangleShape31 As RectangleShape
    Private WithEvents RectangleShape32 As RectangleShape
    Private WithEvents LineShape335 As LineShape
    Private WithEvents LineShape345 As LineShape
    Private WithEvents LineShape354 As LineShape
    Private WithEvents LineShape365 As LineShape
    Private WithEvents LineShape375 As LineShape
    Private WithEvents LineShape385 As LineShape
    Private WithEvents LineShape395 As LineShape
    Private WithEvents LineShape405 As LineShape
    Private WithEvents LineShape415 As LineShape
    Private WithEvents LineShape425 As LineShape
    Private WithEvents LineShape434 As LineShape
    Private WithEvents LineShape444 As LineShape
    Private WithEvents LineShape455 As LineShape
    Private WithEvents LineShape464 As LineShape
    Private WithEvents LineShape475 As LineShape
    Private WithEvents LineShape485 As LineShape
    Private WithEvents LineShape495 As LineShape
    Private WithEvents LineShape504 As LineShape
    Private WithEvents LineShape5111 As LineShape
    Private WithEvents LineShape5211 As LineShape
    Private WithEvents LineShape5311 As LineShape
    Private WithEvents LineShape5410 As LineShape
    Private WithEvents LineShape552 As LineShape
    ''' <summary>
    ''' Renaming or removing a field here breaks, at compile time, every Handles clause or reference
    ''' to it in the other parts of the class.
    ''' </summary>
    Private WithEvents LineShape562 As LineShape
End Class
End Namespace
