' Declares an empty class with no fields, properties or methods.
Imports MySql.Data.MySqlClient
Public Class clientType

End Class
