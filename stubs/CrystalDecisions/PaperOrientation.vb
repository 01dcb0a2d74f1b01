' Stand-in for the report renderer's shared types (a plain stand-in): the paper orientation a report prints in.
Namespace CrystalDecisions.Shared

    Public Enum PaperOrientation
        Portrait
        Landscape
    End Enum

End Namespace
