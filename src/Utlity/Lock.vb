' Declares class Lock with no members, so instances carry no state.
Namespace Utlity
Public Class Lock
End Class
End Namespace
