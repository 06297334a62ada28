Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents LineShape551 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape550 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape549 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape548 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape126 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape125 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape547 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape546 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape545 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape544 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape543 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape542 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape541 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape540 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape452 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape391 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer8 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape539 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape538 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape537 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape536 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape535 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape534 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape533 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape532 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape531 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape530 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape124 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape123 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape529 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape528 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape527 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape526 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape525 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape524 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape122 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape523 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape522 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape521 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape520 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape519 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape121 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape518 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape517 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape516 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape515 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape514 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape513 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape512 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape511 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape510 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape509 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape508 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape507 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
End Namespace
