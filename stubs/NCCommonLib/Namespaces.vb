Namespace NCCommonLib
End Namespace
