' Stand-in for the Telerik WinControls the main window uses (RadComboBox, RadPanel and the
' Office2007Black theme), which can't be had here: Windows Forms' own combo box and panel.
Namespace Telerik.WinControls.UI

    Public Class RadComboBox
        Inherits ComboBox
    End Class

    Public Class RadPanel
        Inherits Panel
    End Class

End Namespace

Namespace Telerik.WinControls.Themes

    ''' <summary>A theme component; Windows Forms draws its own look, so it only sits on the form.</summary>
    Public Class Office2007BlackTheme
        Inherits Component
    End Class

End Namespace
