' Declares a private delegate type inside Form1 that takes no arguments and returns nothing.
Imports System.Management
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Web
Imports CaldeZo
Imports System.Drawing.Drawing2D
Imports System.Security.Cryptography
Imports System.IO.Compression
Namespace CaldeZo
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Delegate Sub UiAction()
End Class
End Namespace
