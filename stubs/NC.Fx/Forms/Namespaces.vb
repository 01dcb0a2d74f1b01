' Stand-in for NC.Fx: namespaces of the form framework and utilities that the program imports but
' takes no member from. (Io, Text, Collections and Configuration are left out on purpose: files
' that import NC.Fx write System's IO./Text./Collections. partly qualified, which such namespaces
' would make ambiguous; a missing imported namespace is only a suppressed warning.)
Namespace NC.Fx.ExceptionManagement
End Namespace

Namespace NC.Fx.BT
End Namespace

Namespace NC.Fx.Communication
End Namespace

Namespace NC.Fx.Extensions
End Namespace

Namespace NC.Fx.Service.ServiceHost
End Namespace

Namespace NC.Fx.Windows.Forms.FxDataGrid
End Namespace

Namespace NC.Fx.Windows.Forms.FxMappingProvider
End Namespace

Namespace NC.Fx.Windows.Forms.MessageBoxEx
End Namespace
