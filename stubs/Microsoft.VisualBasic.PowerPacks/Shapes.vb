' Stands in for Microsoft.VisualBasic.PowerPacks (the Visual Basic Power Packs line shapes): only the two
' types Frmmain declares fields of. No member of them is used, so they draw nothing.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    ''' <summary>The control that holds line shapes on a form.</summary>
    Public Class ShapeContainer
        Inherits UserControl
    End Class

    ''' <summary>A line drawn on a ShapeContainer.</summary>
    Public Class LineShape
        Inherits System.ComponentModel.Component
    End Class

End Namespace
