''' <summary>
''' Declares no members here; the shared module holds an instance in clone参考文献.
''' </summary>
Public Class Form参考文献

End Class
