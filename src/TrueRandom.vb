''' <summary>
''' The main window's random number source (its RandomGenerator field). Nothing in this part of
''' the program calls a member of it yet.
''' </summary>
Public Class TrueRandom
End Class
