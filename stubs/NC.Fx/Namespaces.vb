' Stand-in for NC.Fx: namespaces the program imports but takes no member from.
Namespace NC.Fx.Base
End Namespace
