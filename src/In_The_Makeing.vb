''' <summary>
''' Declares a class that has no members, fields or methods.
''' </summary>
Class In_The_Makeing

End Class
