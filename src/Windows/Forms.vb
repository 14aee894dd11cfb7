' Declares class Forms in namespace Windows; this declaration adds no members.
Namespace Windows
Class Forms
End Class
End Namespace
