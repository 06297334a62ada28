Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox189 As TextBox
    Friend WithEvents Label353 As Label
    Friend WithEvents TextBox188 As TextBox
    Friend WithEvents Label352 As Label
    Friend WithEvents TextBox187 As TextBox
    Friend WithEvents Label351 As Label
    Friend WithEvents TextBox186 As TextBox
    Friend WithEvents Label350 As Label
    Friend WithEvents TextBox185 As TextBox
    Friend WithEvents Label349 As Label
    Friend WithEvents TextBox184 As TextBox
    Friend WithEvents TextBox183 As TextBox
    Friend WithEvents Label355 As Label
    Friend WithEvents GroupBox25 As GroupBox
    Friend WithEvents TextBox197 As TextBox
    Friend WithEvents Label359 As Label
    Friend WithEvents TextBox196 As TextBox
    Friend WithEvents Label358 As Label
    Friend WithEvents TextBox192 As TextBox
    Friend WithEvents TextBox199 As TextBox
    Friend WithEvents TextBox200 As TextBox
    Friend WithEvents TextBox191 As TextBox
    Friend WithEvents Label364 As Label
    Friend WithEvents Label363 As Label
    Friend WithEvents Label362 As Label
    Friend WithEvents Label361 As Label
    Friend WithEvents Label360 As Label
    Friend WithEvents Label369 As Label
    Friend WithEvents Label368 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label370 As Label
    Friend WithEvents TabPage14 As TabPage
    Friend WithEvents TabPage15 As TabPage
    Friend WithEvents TabPage16 As TabPage
    Friend WithEvents Label381 As Label
    Friend WithEvents Label380 As Label
    Friend WithEvents Label289 As Label
    Friend WithEvents Label294 As Label
    Friend WithEvents Label309 As Label
    Friend WithEvents Label371 As Label
    Friend WithEvents Label372 As Label
    Friend WithEvents Label373 As Label
    Friend WithEvents Label374 As Label
    Friend WithEvents Label375 As Label
    Friend WithEvents Label376 As Label
    Friend WithEvents Label377 As Label
    Friend WithEvents Label378 As Label
    Friend WithEvents Label379 As Label
    Friend WithEvents Label411 As Label
    Friend WithEvents Label412 As Label
    Friend WithEvents Label413 As Label
    Friend WithEvents Label414 As Label
    Friend WithEvents Label415 As Label
    Friend WithEvents Label402 As Label
    Friend WithEvents Label403 As Label
    Friend WithEvents Label404 As Label
End Class
End Namespace
