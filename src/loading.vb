''' <summary>
''' Holds no members here, and NotInheritable stops any class deriving from it.
''' </summary>
Public NotInheritable Class loading

End Class
