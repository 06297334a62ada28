Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Web
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.DirectoryServices
Imports System.Net.Mail
Imports System.Web.HttpUtility
Imports System.Data.OleDb
Imports System.Deployment.Application
Imports System.Security.Principal
Imports System.Net.NetworkInformation
Imports System.Data.SqlClient.SqlException
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Management
Imports WinSCP
Imports System.Net.Mime.MediaTypeNames
Imports System.Web.UI.WebControls

Namespace CaldeZo

    Partial Public Class Form1

        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Power Packs shapes draw only through a ShapeContainer, so a line or rectangle left out
        ''' of this container's Shapes collection never appears on the form.
        ''' </summary>
        Friend WithEvents ShapeContainer As ShapeContainer
        ''' <summary>
        ''' Each shape is its own WithEvents field, so a method elsewhere in this class that names
        ''' one in a Handles clause is hooked up when the field is assigned, and is moved to the new
        ''' object if the field is later assigned a different shape.
        ''' </summary>
        Friend WithEvents LineShape1 As LineShape
        Friend WithEvents LineShape2 As LineShape
        Friend WithEvents LineShape3 As LineShape
        Friend WithEvents LineShape4 As LineShape
        Friend WithEvents LineShape5 As LineShape
        Friend WithEvents LineShape6 As LineShape
        Friend WithEvents LineShape7 As LineShape
        Friend WithEvents LineShape8 As LineShape
        Friend WithEvents LineShape9 As LineShape
        Friend WithEvents LineShape10 As LineShape
        Friend WithEvents LineShape11 As LineShape
        Friend WithEvents LineShape12 As LineShape
        Friend WithEvents LineShape13 As LineShape
        Friend WithEvents LineShape14 As LineShape
        Friend WithEvents LineShape15 As LineShape
        Friend WithEvents LineShape16 As LineShape
        ''' <summary>
        ''' These fields start as Nothing, so reading or setting a property such as X1 or
        ''' BorderColor before the shape is created and assigned throws a NullReferenceException.
        ''' </summary>
        Friend WithEvents LineShape174 As LineShape
        Friend WithEvents LineShape184 As LineShape
        Friend WithEvents LineShape194 As LineShape
        Friend WithEvents LineShape204 As LineShape
        Friend WithEvents LineShape213 As LineShape
        Friend WithEvents LineShape224 As LineShape
        Friend WithEvents LineShape234 As LineShape
        ''' <summary>
        ''' The order of these declarations has no effect on drawing. The order in which shapes are
        ''' added to the container decides which one paints over another, so rectangles need not be
        ''' grouped apart from the lines here.
        ''' </summary>
        Friend WithEvents RectangleShape24 As RectangleShape
        ''' <summary>
        ''' Friend access lets any code in the same assembly read or change these shapes, not only
        ''' this form, so renaming a field or changing its type means changing that code too.
        ''' </summary>
        Friend WithEvents LineShape254 As LineShape
        Friend WithEvents LineShape264 As LineShape
        Friend WithEvents LineShape274 As LineShape
        Friend WithEvents LineShape284 As LineShape
        Friend WithEvents LineShape296 As LineShape
        Friend WithEvents LineShape306 As LineShape
        Friend WithEvents LineShape314 As LineShape
        Friend WithEvents LineShape324 As LineShape
        Friend WithEvents LineShape334 As LineShape
        Friend WithEvents LineShape344 As LineShape
        ''' <summary>
        ''' A RectangleShape sits among the lines but is a different type with its own members such
        ''' as FillColor and FillStyle, so code that treats every field here as a LineShape will not
        ''' compile for it.
        ''' </summary>
        Friend WithEvents RectangleShape35 As RectangleShape
        Friend WithEvents LineShape364 As LineShape
        Friend WithEvents LineShape374 As LineShape
        Friend WithEvents LineShape384 As LineShape
        Friend WithEvents LineShape394 As LineShape
        Friend WithEvents LineShape404 As LineShape
        Friend WithEvents LineShape414 As LineShape
        Friend WithEvents LineShape424 As LineShape
        Friend WithEvents LineShape433 As LineShape
        Friend WithEvents LineShape443 As LineShape
        Friend WithEvents LineShape454 As LineShape
        ''' <summary>
        ''' Deleting one of these declarations breaks any Handles clause or assignment that names
        ''' it, even if nothing on the form would look different.
        ''' </summary>
        Friend WithEvents RectangleShape46 As RectangleShape
        Friend WithEvents LineShape474 As LineShape
        Friend WithEvents LineShape484 As LineShape
        Friend WithEvents LineShape494 As LineShape
        Friend WithEvents LineShape503 As LineShape
        ''' <summary>
        ''' Every shape has its own field rather than an array slot, so code that acts on all of
        ''' them must list each name or walk the container's Shapes collection instead.
        ''' </summary>
        Friend WithEvents LineShape5110 As LineShape
        Friend WithEvents LineShape5210 As LineShape
        Friend WithEvents LineShape5310 As LineShape

    End Class

End Namespace
