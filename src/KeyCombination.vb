''' <summary>
''' Empty class with no members; LinkNode uses it as the type of its hot key.
''' </summary>
Public Class KeyCombination

End Class
