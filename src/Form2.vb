''' <summary>
''' Spectators' screen: Form1 and ModifierB copy the red and blue scores into PointageRouge and
''' PointageBleu.
''' </summary>
Public Class Form2
End Class
