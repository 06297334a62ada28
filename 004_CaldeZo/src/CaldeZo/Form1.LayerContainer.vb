Imports Microsoft.VisualBasic.PowerPacks

Namespace CaldeZo
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because these fields are declared WithEvents, any method whose Handles clause names one is
    ''' attached to whichever shape the field holds. Assigning a new shape moves that wiring to it,
    ''' and setting the field to Nothing detaches it.
    ''' </summary>
    Friend WithEvents LineShape215 As LineShape
    Friend WithEvents LineShape315 As LineShape
    Friend WithEvents LineShape57 As LineShape
    Friend WithEvents LineShape64 As LineShape
    Friend WithEvents LineShape74 As LineShape
    Friend WithEvents LineShape84 As LineShape
    Friend WithEvents LineShape94 As LineShape
    Friend WithEvents LineShape103 As LineShape
    Friend WithEvents LineShape113 As LineShape
    Friend WithEvents LineShape123 As LineShape
    ''' <summary>
    ''' A RectangleShape, like a LineShape, is drawn only while its Parent is a ShapeContainer,
    ''' which paints its shapes onto the control that hosts it.
    ''' </summary>
    Friend WithEvents RectangleShape13 As RectangleShape
    Friend WithEvents RectangleShape14 As RectangleShape
    Friend WithEvents LineShape152 As LineShape
    Friend WithEvents LineShape162 As LineShape
    Friend WithEvents LineShape17 As LineShape
    Friend WithEvents LineShape18 As LineShape
    Friend WithEvents LineShape192 As LineShape
    Friend WithEvents LineShape202 As LineShape
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these shapes, not only this
    ''' form.
    ''' </summary>
    Friend WithEvents RectangleShape21 As RectangleShape
    Friend WithEvents LineShape222 As LineShape
    Friend WithEvents LineShape232 As LineShape
    Friend WithEvents LineShape242 As LineShape
    Friend WithEvents RectangleShape25 As RectangleShape
    Friend WithEvents LineShape272 As LineShape
    Friend WithEvents LineShape282 As LineShape
    Friend WithEvents LineShape292 As LineShape
    Friend WithEvents LineShape312 As LineShape
    Friend WithEvents LineShape322 As LineShape
    Friend WithEvents LineShape332 As LineShape
    Friend WithEvents LineShape342 As LineShape
    Friend WithEvents LineShape352 As LineShape
    Friend WithEvents LineShape362 As LineShape
    Friend WithEvents LineShape372 As LineShape
    Friend WithEvents LineShape382 As LineShape
    Friend WithEvents LineShape392 As LineShape
    Friend WithEvents LineShape402 As LineShape
    Friend WithEvents LineShape412 As LineShape
    Friend WithEvents LineShape422 As LineShape
    ''' <summary>
    ''' A shape belongs to one container at a time, so moving it here takes it out of any other
    ''' container.
    ''' </summary>
    Friend WithEvents ShapeContainer43 As ShapeContainer
    ''' <summary>
    ''' Declaring a shape field creates no shape. Each field stays Nothing until an instance is
    ''' assigned, and reading its properties before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents LineShape442 As LineShape
    Friend WithEvents LineShape462 As LineShape
    Friend WithEvents LineShape472 As LineShape
    Friend WithEvents LineShape482 As LineShape
    Friend WithEvents LineShape492 As LineShape
    Friend WithEvents LineShape50 As LineShape
    Friend WithEvents LineShape51 As LineShape
    Friend WithEvents LineShape53 As LineShape
    Friend WithEvents LineShape54 As LineShape
    ''' <summary>
    ''' The code uses each field only by its identifier, so renaming one means renaming every
    ''' Handles clause and reference to it as well.
    ''' </summary>
    Friend WithEvents LineShape55 As LineShape

End Class
End Namespace
