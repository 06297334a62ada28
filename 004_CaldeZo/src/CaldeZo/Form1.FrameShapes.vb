' Declares the line and rectangle shape fields that Form1 keeps for drawing frames on the form,
' using Visual Basic PowerPacks shapes. Each field is Private and WithEvents, so any part of the
' partial class can handle its events with Handles clauses. No field has an initializer, so each
' is Nothing until it is assigned.
Imports System
Imports System.IO.Compression.ZipFile
Imports System.Data.SqlClient
Imports System.Net.NetworkInformation
Imports System.Management
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.IO.Compression
Imports Microsoft.VisualBasic.PowerPacks

Namespace CaldeZo
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because the field is WithEvents, assigning a different shape to it moves any Handles-bound
    ''' handlers from the old object to the new one, and assigning Nothing detaches them.
    ''' </summary>
    Private WithEvents Line01 As LineShape
    Private WithEvents Line02 As LineShape
    Private WithEvents Line03 As LineShape
    Private WithEvents Line04 As LineShape
    Private WithEvents Line05 As LineShape
    Private WithEvents Line06 As LineShape
    Private WithEvents Line07 As LineShape
    ''' <summary>
    ''' Unlike the LineShape fields, which each draw a single segment between two points, a
    ''' RectangleShape draws a closed box with its own border and fill.
    ''' </summary>
    Private WithEvents Frame08 As RectangleShape
    Private WithEvents Line09 As LineShape
    Private WithEvents Line102 As LineShape
    Private WithEvents Line112 As LineShape
    Private WithEvents Line122 As LineShape
    Private WithEvents Line132 As LineShape
    Private WithEvents Line142 As LineShape
    Private WithEvents Line152 As LineShape
    Private WithEvents Line162 As LineShape
    Private WithEvents Line172 As LineShape
    Private WithEvents Line182 As LineShape
    Private WithEvents Line192 As LineShape
    Private WithEvents Line202 As LineShape
    Private WithEvents Line212 As LineShape
    Private WithEvents Line222 As LineShape
    Private WithEvents Frame23 As RectangleShape
    Private WithEvents Line242 As LineShape
    Private WithEvents Line252 As LineShape
    Private WithEvents Frame26 As RectangleShape
    Private WithEvents Line272 As LineShape
    Private WithEvents Frame28 As RectangleShape
    Private WithEvents Line292 As LineShape
    Private WithEvents Line302 As LineShape
    Private WithEvents Line312 As LineShape
    Private WithEvents Line322 As LineShape
    Private WithEvents Line332 As LineShape
    Private WithEvents Line342 As LineShape
    Private WithEvents Line352 As LineShape
    Private WithEvents Line362 As LineShape
    Private WithEvents Line372 As LineShape
    Private WithEvents Line382 As LineShape
    Private WithEvents Line392 As LineShape
    Private WithEvents Line402 As LineShape
    Private WithEvents Line412 As LineShape
    Private WithEvents Line422 As LineShape
    Private WithEvents Line432 As LineShape
    Private WithEvents Line442 As LineShape
    Private WithEvents Line452 As LineShape
    Private WithEvents Line462 As LineShape
    Private WithEvents Frame47 As RectangleShape
    Private WithEvents Line48 As LineShape
    Private WithEvents Line49 As LineShape
    Private WithEvents Line50 As LineShape
    Private WithEvents Line51 As LineShape
    Private WithEvents Line52 As LineShape
    Private WithEvents Frame53 As RectangleShape
    ''' <summary>
    ''' Being Private, these fields can be reached only from Form1's own code, which includes its
    ''' other partial class files.
    ''' </summary>
    Private WithEvents Line542 As LineShape
    Private WithEvents Line552 As LineShape

End Class
End Namespace
