''' <summary>
''' Supplies a ToolStrip color table built from three shades of the system GradientInactiveCaption
''' color, plus the system MenuHighlight color for borders. ColorDark is the base, and ColorMid and
''' ColorLight are produced from it by chained MainForm.Lighten calls. Every gradient in the base
''' class runs Light, Mid, Dark from Begin to End. CustomReversedProfessionalColors keeps all of
''' this and changes only the image-margin gradient.
''' </summary>
Friend Class CustomProfessionalColors
    Inherits ProfessionalColorTable
    ''' <summary>
    ''' Field initializers run in declaration order, so this must stay first. If it moved below the
    ''' next two fields, Lighten would receive the default empty Color.
    ''' </summary>
    Friend ColorDark As Color = Color.FromKnownColor(KnownColor.GradientInactiveCaption)
    Friend ColorMid As Color = MainForm.Lighten(ColorDark, 0.05)
    ''' <summary>
    ''' Chained from ColorMid rather than ColorDark, so ColorLight has passed through Lighten twice
    ''' at 0.05 each.
    ''' </summary>
    Friend ColorLight As Color = MainForm.Lighten(ColorMid, 0.05)

    ''' <summary>
    ''' Same shade as ToolStripGradientEnd, so the border merges with the dark end of the strip's
    ''' gradient.
    ''' </summary>
    Public Overrides ReadOnly Property ToolStripBorder() As Color
        Get
            Return ColorDark
        End Get
    End Property

    ''' <summary>
    ''' The Begin-Light, Middle-Mid, End-Dark triple set here is repeated for overflow buttons,
    ''' image margins, selected and pressed buttons, and pressed menu items.
    ''' </summary>
    Public Overrides ReadOnly Property ToolStripGradientBegin() As Color
        Get
            Return ColorLight
        End Get
    End Property

    Public Overrides ReadOnly Property ToolStripGradientMiddle() As Color
        Get
            Return ColorMid
        End Get
    End Property

    Public Overrides ReadOnly Property ToolStripGradientEnd() As Color
        Get
            Return ColorDark
        End Get
    End Property

    Public Overrides ReadOnly Property OverflowButtonGradientBegin() As Color
        Get
            Return ColorLight
        End Get
    End Property

    Public Overrides ReadOnly Property OverflowButtonGradientMiddle() As Color
        Get
            Return ColorMid
        End Get
    End Property

    Public Overrides ReadOnly Property OverflowButtonGradientEnd() As Color
        Get
            Return ColorDark
        End Get
    End Property

    ''' <summary>
    ''' Borders and SeparatorDark use MenuHighlight instead of a derived shade, so outlines contrast
    ''' with the gradient fills.
    ''' </summary>
    Public Overrides ReadOnly Property MenuBorder() As Color
        Get
            Return Color.FromKnownColor(KnownColor.MenuHighlight)
        End Get
    End Property

    ''' <summary>
    ''' Drop-down menus get a flat fill in the darkest shade, matching the end of the toolstrip
    ''' gradient.
    ''' </summary>
    Public Overrides ReadOnly Property ToolStripDropDownBackground() As Color
        Get
            Return ColorDark
        End Get
    End Property

    Public Overrides ReadOnly Property ImageMarginGradientBegin() As Color
        Get
            Return ColorLight
        End Get
    End Property

    Public Overrides ReadOnly Property ImageMarginGradientMiddle() As Color
        Get
            Return ColorMid
        End Get
    End Property

    Public Overrides ReadOnly Property ImageMarginGradientEnd() As Color
        Get
            Return ColorDark
        End Get
    End Property

    Public Overrides ReadOnly Property ButtonSelectedBorder() As Color
        Get
            Return Color.FromKnownColor(KnownColor.MenuHighlight)
        End Get
    End Property

    Public Overrides ReadOnly Property ButtonSelectedGradientBegin() As Color
        Get
            Return ColorLight
        End Get
    End Property

    Public Overrides ReadOnly Property ButtonSelectedGradientMiddle() As Color
        Get
            Return ColorMid
        End Get
    End Property

    Public Overrides ReadOnly Property ButtonSelectedGradientEnd() As Color
        Get
            Return ColorDark
        End Get
    End Property

    Public Overrides ReadOnly Property ButtonPressedBorder() As Color
        Get
            Return Color.FromKnownColor(KnownColor.MenuHighlight)
        End Get
    End Property

    Public Overrides ReadOnly Property ButtonPressedGradientBegin() As Color
        Get
            Return ColorLight
        End Get
    End Property

    Public Overrides ReadOnly Property ButtonPressedGradientMiddle() As Color
        Get
            Return ColorMid
        End Get
    End Property

    Public Overrides ReadOnly Property ButtonPressedGradientEnd() As Color
        Get
            Return ColorDark
        End Get
    End Property

    Public Overrides ReadOnly Property MenuItemPressedGradientBegin() As Color
        Get
            Return ColorLight
        End Get
    End Property

    Public Overrides ReadOnly Property MenuItemPressedGradientMiddle() As Color
        Get
            Return ColorMid
        End Get
    End Property

    Public Overrides ReadOnly Property MenuItemPressedGradientEnd() As Color
        Get
            Return ColorDark
        End Get
    End Property

    Public Overrides ReadOnly Property MenuItemBorder() As Color
        Get
            Return Color.FromKnownColor(KnownColor.MenuHighlight)
        End Get
    End Property

    ''' <summary>
    ''' This is a single fill rather than a gradient, so it takes the middle shade.
    ''' </summary>
    Public Overrides ReadOnly Property MenuItemSelected() As Color
        Get
            Return ColorMid
        End Get
    End Property

    ''' <summary>
    ''' White is fixed here, so this side of the separator ignores the system color scheme.
    ''' </summary>
    Public Overrides ReadOnly Property SeparatorLight() As Color
        Get
            Return Color.White
        End Get
    End Property

    Public Overrides ReadOnly Property SeparatorDark() As Color
        Get
            Return Color.FromKnownColor(KnownColor.MenuHighlight)
        End Get
    End Property
End Class

''' <summary>
''' Reads the Friend fields inherited from the base class, so it shares their shades and
''' initialization order.
''' </summary>
Friend Class CustomReversedProfessionalColors
    Inherits CustomProfessionalColors
    ''' <summary>
    ''' Dark, Dark, Light runs the image margin the opposite way from the base class's Light, Mid,
    ''' Dark.
    ''' </summary>
    Public Overrides ReadOnly Property ImageMarginGradientBegin() As Color
        Get
            Return ColorDark
        End Get
    End Property

    Public Overrides ReadOnly Property ImageMarginGradientMiddle() As Color
        Get
            Return ColorDark
        End Get
    End Property

    Public Overrides ReadOnly Property ImageMarginGradientEnd() As Color
        Get
            Return ColorLight
        End Get
    End Property
End Class
