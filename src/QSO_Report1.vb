''' <summary>
''' Declares an empty class with no members, visible only within its own assembly.
''' </summary>
Friend Class QSO_Report1

End Class
