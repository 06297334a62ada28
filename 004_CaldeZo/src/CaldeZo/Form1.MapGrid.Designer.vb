Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label436 As System.Windows.Forms.Label
    Friend WithEvents Label435 As System.Windows.Forms.Label
    Friend WithEvents TextBox218 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox217 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox216 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox215 As System.Windows.Forms.TextBox
    Friend WithEvents Label434 As System.Windows.Forms.Label
    Friend WithEvents Label433 As System.Windows.Forms.Label
    Friend WithEvents TextBox214 As System.Windows.Forms.TextBox
    Friend WithEvents Label432 As System.Windows.Forms.Label
    Friend WithEvents Label423 As System.Windows.Forms.Label
    Friend WithEvents Label383 As System.Windows.Forms.Label
    Friend WithEvents TextBox198 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox201 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox204 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox205 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox206 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox257 As System.Windows.Forms.TextBox
    Friend WithEvents Label388 As System.Windows.Forms.Label
    Friend WithEvents TextBox256 As System.Windows.Forms.TextBox
    Friend WithEvents Label387 As System.Windows.Forms.Label
    Friend WithEvents TextBox207 As System.Windows.Forms.TextBox
    Friend WithEvents Label386 As System.Windows.Forms.Label
    Friend WithEvents Label400 As System.Windows.Forms.Label
    Friend WithEvents TextBox258 As System.Windows.Forms.TextBox
    Friend WithEvents Label401 As System.Windows.Forms.Label
    Friend WithEvents Label418 As System.Windows.Forms.Label
    Friend WithEvents TextBox259 As System.Windows.Forms.TextBox
    Friend WithEvents Label419 As System.Windows.Forms.Label
    Friend WithEvents Label420 As System.Windows.Forms.Label
    Friend WithEvents TextBox260 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox261 As System.Windows.Forms.TextBox
    Friend WithEvents Label421 As System.Windows.Forms.Label
    Friend WithEvents TextBox262 As System.Windows.Forms.TextBox
    Friend WithEvents Label424 As System.Windows.Forms.Label
    Friend WithEvents Label429 As System.Windows.Forms.Label
    Friend WithEvents Label446 As System.Windows.Forms.Label
    Friend WithEvents Label447 As System.Windows.Forms.Label
    Friend WithEvents Label448 As System.Windows.Forms.Label
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label445 As System.Windows.Forms.Label
    Friend WithEvents TextBox255 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox263 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox264 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox265 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox270 As System.Windows.Forms.TextBox
    Friend WithEvents Label467 As System.Windows.Forms.Label
    Friend WithEvents TextBox271 As System.Windows.Forms.TextBox
    Friend WithEvents Label468 As System.Windows.Forms.Label
    Friend WithEvents DataGridView21 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox275 As System.Windows.Forms.TextBox
    Friend WithEvents Label472 As System.Windows.Forms.Label
End Class
End Namespace
