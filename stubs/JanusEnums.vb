' Stands in for the enums of the Janus WinForms controls (written from this program's calls).
' InheritableBoolean keeps Default=0, True=1, False=2: the code assigns raw 1 and 2.

Namespace Janus.Windows.GridEX
    Public Enum VisualStyle
        [Default] = 0
        Office2003
        Office2007
        Office2010
    End Enum

    Public Enum TextAlignment
        Near = 0
        Center
        Far
    End Enum

    Public Enum NumericEditValueType
        [Decimal] = 0
        [Double]
        Currency
        CurrencyText
        FixedPointDouble
        Int32
        [Integer]
        [Short]
        Int64
    End Enum

    Public Enum InheritableBoolean
        [Default] = 0
        [True] = 1
        [False] = 2
    End Enum
End Namespace

Namespace Janus.Windows.UI
    Public Enum VisualStyle
        [Default] = 0
        Office2003
        Office2007
        Office2010
        OfficeXP
        VS2005
    End Enum

    Public Enum InheritableBoolean
        [Default] = 0
        [True] = 1
        [False] = 2
    End Enum

    Public Enum DropDownAnimation
        None = 0
        Fade
    End Enum
End Namespace

Namespace Janus.Windows.UI.Dock
    Public Enum PanelVisualStyle
        [Default] = 0
        Office2003
        Office2007
        Office2010
    End Enum
End Namespace

Namespace Janus.Windows.UI.Tab
    Public Enum TabVisualStyle
        [Default] = 0
        Office2003
        Office2007
        WhidbeyToolbar
    End Enum
End Namespace

Namespace Janus.Windows.UI.StatusBar
    Public Enum StatusBarPanelType
        Text = 0
        ProgressBar
    End Enum
End Namespace

Namespace Janus.Windows.EditControls
    Public Enum TextAlignment
        Near = 0
        Center
        Far
    End Enum

    Public Enum ComboStyle
        Combo = 0
        DropDownList
    End Enum
End Namespace

Namespace Janus.Windows.Ribbon
    Public Enum VisualStyle
        [Default] = 0
        Office2007
        Office2010
        Vista
    End Enum
End Namespace
