' Declares, as part of the partial Form1 class, fields for Visual Basic Power Packs drawing
' shapes: many line shapes, two rectangle shapes and one shape container. Each field is
' WithEvents, so any part of Form1 can handle that shape's events with a Handles clause. Every
' field holds Nothing until some code assigns it.
Imports System
Imports System.Data.SqlClient
Imports System.Security.Principal
Imports System.Globalization.CultureInfo
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Security.Permissions
Imports WSMBT
Imports WSMBS
Imports System.DirectoryServices
Imports System.IO.Compression
Imports System.Drawing.Printing
Namespace CaldeZo
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigning a new object to a WithEvents field moves any Handles-clause handlers from the old
    ''' object to the new one, so handlers keep working after a reassignment.
    ''' </summary>
    WithEvents LineShape01 As LineShape
    WithEvents LineShape02 As LineShape
    WithEvents RectangleShape03 As RectangleShape
    WithEvents LineShape04 As LineShape
    WithEvents LineShape05 As LineShape
    WithEvents LineShape06 As LineShape
    WithEvents LineShape07 As LineShape
    WithEvents LineShape08 As LineShape
    WithEvents LineShape09 As LineShape
    WithEvents LineShape104 As LineShape
    WithEvents LineShape114 As LineShape
    WithEvents LineShape124 As LineShape
    WithEvents LineShape132 As LineShape
    WithEvents LineShape142 As LineShape
    WithEvents LineShape153 As LineShape
    WithEvents LineShape163 As LineShape
    WithEvents LineShape172 As LineShape
    WithEvents LineShape182 As LineShape
    WithEvents LineShape193 As LineShape
    WithEvents LineShape203 As LineShape
    WithEvents LineShape212 As LineShape
    WithEvents LineShape223 As LineShape
    WithEvents LineShape233 As LineShape
    WithEvents LineShape243 As LineShape
    WithEvents LineShape263 As LineShape
    WithEvents LineShape273 As LineShape
    WithEvents LineShape283 As LineShape
    WithEvents LineShape293 As LineShape
    WithEvents LineShape313 As LineShape
    WithEvents LineShape323 As LineShape
    WithEvents LineShape333 As LineShape
    WithEvents LineShape343 As LineShape
    WithEvents LineShape353 As LineShape
    WithEvents LineShape363 As LineShape
    WithEvents LineShape373 As LineShape
    WithEvents LineShape383 As LineShape
    WithEvents LineShape393 As LineShape
    WithEvents LineShape403 As LineShape
    WithEvents LineShape413 As LineShape
    WithEvents LineShape423 As LineShape
    WithEvents LineShape432 As LineShape
    ''' <summary>
    ''' A RectangleShape is placed by its Location and Size, while a LineShape is placed by its X1,
    ''' Y1, X2 and Y2 endpoints.
    ''' </summary>
    WithEvents RectangleShape44 As RectangleShape
    WithEvents LineShape453 As LineShape
    WithEvents LineShape463 As LineShape
    WithEvents LineShape473 As LineShape
    WithEvents LineShape483 As LineShape
    WithEvents LineShape493 As LineShape
    WithEvents LineShape502 As LineShape
    WithEvents LineShape5112 As LineShape
    WithEvents LineShape5212 As LineShape
    ''' <summary>
    ''' A line or rectangle shape is drawn only after it is added to a ShapeContainer's Shapes
    ''' collection.
    ''' </summary>
    WithEvents ShapeContainer53 As ShapeContainer
    WithEvents LineShape5411 As LineShape
    ''' <summary>
    ''' The order of these field declarations has no effect at run time.
    ''' </summary>
    WithEvents LineShape553 As LineShape
End Class
End Namespace
