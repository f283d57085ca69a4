' Stand-in for the spell checker component behind priceform.C1Spell1 (not on this machine).
Public Class C1Spell
    Inherits System.ComponentModel.Component
    Public Sub CheckTyping(ByVal control As System.Windows.Forms.Control)
    End Sub
End Class
