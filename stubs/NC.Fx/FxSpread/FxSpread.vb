' Stand-in for the NC.Fx grid control FxSpread: the grid the screens place (all of its work is in Spread).
Namespace NC.Fx.Windows.Forms.FxSpread

    ''' <summary>The grid control the designers place; see Spread.</summary>
    Public Class FxSpread
        Inherits Spread
    End Class

End Namespace
