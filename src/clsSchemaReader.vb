''' <summary>
''' Declares no members, so instances have only the implicit parameterless constructor and inherited
''' Object members.
''' </summary>
Public Class clsSchemaReader

End Class
