Imports Microsoft.VisualBasic.PowerPacks

Namespace CaldeZo
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods attach to these shapes' events with a Handles clause. Handlers hook
    ''' up only when a shape is assigned to the field, and assigning a new shape moves them off the
    ''' old one. Each field stays Nothing until assigned, so a shape's events don't fire before
    ''' then.
    ''' </summary>
    Private WithEvents LineShape506 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' These fields are private, so only code in the parts of this partial Form1 class can reach
    ''' them, and renaming or removing one breaks any Handles clause there that names it.
    ''' </summary>
    Private WithEvents Line022 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line032 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line042 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line052 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line062 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line072 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' Line08 has no extra trailing digit, while its neighbours Line072 and Line092 do. Code that
    ''' builds a field name from a number, for instance through reflection, cannot assume one suffix
    ''' format.
    ''' </summary>
    Private WithEvents Line08 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line092 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line103 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line113 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line123 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' Box fields hold RectangleShape, not LineShape, and they are mixed in among the lines. Code
    ''' that goes through these fields must not assume every one is a line.
    ''' </summary>
    Private WithEvents Box13 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' LineShape and RectangleShape both derive from the PowerPacks Shape class. Code that must
    ''' handle lines and boxes together can treat them as Shape, then test with TypeOf before using
    ''' members only one of them has.
    ''' </summary>
    Private WithEvents Line143 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Box15 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents Line163 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Box17 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents Line183 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Box19 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents Line203 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' Assigning a shape to one of these fields does not put it on the form. A PowerPacks shape is
    ''' drawn only after it is added to a ShapeContainer, and that container's Parent decides which
    ''' control it appears on.
    ''' </summary>
    Private WithEvents Line213 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Box22 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents Line232 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line243 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line253 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line262 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line273 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line282 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line293 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' Box30 sits between Line293 and Line313, taking a place in the same numbered run of names as
    ''' the lines. A field picked by that number may therefore be either type.
    ''' </summary>
    Private WithEvents Box30 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents Line313 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line323 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line333 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line343 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line353 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line363 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line373 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line383 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line393 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line403 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line413 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line423 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line433 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line443 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line453 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line463 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line472 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' Box48 is the last RectangleShape field, and every field declared after it is a LineShape.
    ''' </summary>
    Private WithEvents Box48 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents Line492 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line502 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line512 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line522 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' Line53 through Line56 drop the extra trailing digit that Line522 and most earlier names
    ''' carry, so the same caution about building names from numbers holds here.
    ''' </summary>
    Private WithEvents Line53 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line54 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line55 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' Setting any of these fields to Nothing detaches its Handles wiring. The shape itself stays
    ''' in whatever ShapeContainer already holds it and keeps being drawn.
    ''' </summary>
    Private WithEvents Line56 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
End Namespace
