' Recolors 22 labels, and in some calls shows or hides them, so the form can switch between four
' layouts. Each layout has a color-only method that sets just ForeColor and BackColor, and a
' method taking isVisible that sets Visible on every one of the 22 labels and applies that
' layout's colors. A label meant to read gets yellow or white text. A label meant to drop out gets
' dark red text (RGB 80, 0, 0), and where its BackColor is that same dark red the text merges into
' its own background even though the control is still visible. The color-only methods never touch
' Visible, so they can change the layout after an isVisible call without showing labels the caller
' hid. Juge7techR1 and Juge7techR2 have identical bodies, and so do Juge7R1 and Juge7R2.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Labels 14 to 17 and 38 only ever receive a ForeColor in these methods, yellow when part of
    ''' the active layout and dark red otherwise; their BackColor is never assigned here.
    ''' </summary>
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    ''' <summary>
    ''' In every layout, 24 and 25 get white text on dark red. Labels 26 and 27 switch between white
    ''' text and dark red text, and the only layouts that turn them white are the ones whose method
    ''' names start with Juge7.
    ''' </summary>
    Friend WithEvents Label27 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    ''' <summary>
    ''' Labels 18, 19 and 21 get white text on a dark red background in all ten methods, so no
    ''' layout changes how they look.
    ''' </summary>
    Friend WithEvents Label21 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    ''' <summary>
    ''' Labels 31 to 37 get a dark red BackColor in every method; only their ForeColor decides
    ''' whether they read as white or blend in.
    ''' </summary>
    Friend WithEvents Label31 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label37 As Label
    ''' <summary>
    ''' Like 14 to 17 and 38, labels 30, 39 and 40 only get a ForeColor. In the layouts whose method
    ''' names contain tech, 30 turns yellow and 39 and 40 turn white; in all other layouts they are
    ''' dark red.
    ''' </summary>
    Friend WithEvents Label30 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label38 As Label

    ''' <summary>
    ''' Lights only 14 and 15 in yellow, plus the always-white 18, 19, 21, 24 and 25; everything
    ''' else gets dark red text. This gives exactly the colors of Juge5f10 but leaves Visible alone,
    ''' so labels hidden by an earlier isVisible call stay hidden.
    ''' </summary>
    Public Sub Juge5R()
        Label14.ForeColor = Color.Yellow
        Label15.ForeColor = Color.Yellow
        Label16.ForeColor = Color.FromArgb(80, 0, 0)
        Label17.ForeColor = Color.FromArgb(80, 0, 0)
        ' Label38 stays dark red here; the tech variants of this layout turn it yellow.
        Label38.ForeColor = Color.FromArgb(80, 0, 0)

        Label18.ForeColor = Color.White
        Label18.BackColor = Color.FromArgb(80, 0, 0)
        Label19.ForeColor = Color.White
        Label19.BackColor = Color.FromArgb(80, 0, 0)
        Label21.ForeColor = Color.White
        Label21.BackColor = Color.FromArgb(80, 0, 0)

        Label24.ForeColor = Color.White
        Label24.BackColor = Color.FromArgb(80, 0, 0)
        Label25.ForeColor = Color.White
        Label25.BackColor = Color.FromArgb(80, 0, 0)
        ' Text and background get the same color, so 26 and 27 keep their place and visibility but
        ' their text cannot be read. Juge7R1 turns this text white.
        Label26.ForeColor = Color.FromArgb(80, 0, 0)
        Label26.BackColor = Color.FromArgb(80, 0, 0)
        Label27.ForeColor = Color.FromArgb(80, 0, 0)
        Label27.BackColor = Color.FromArgb(80, 0, 0)

        ' The whole block of 30 to 40 is dimmed in this layout: 39, 40 and 30 get dark red text,
        ' and 31 to 37 get dark red text on dark red.
        Label39.ForeColor = Color.FromArgb(80, 0, 0)
        Label34.ForeColor = Color.FromArgb(80, 0, 0)
        Label34.BackColor = Color.FromArgb(80, 0, 0)
        Label33.ForeColor = Color.FromArgb(80, 0, 0)
        Label33.BackColor = Color.FromArgb(80, 0, 0)
        Label32.ForeColor = Color.FromArgb(80, 0, 0)
        Label32.BackColor = Color.FromArgb(80, 0, 0)
        Label31.ForeColor = Color.FromArgb(80, 0, 0)
        Label31.BackColor = Color.FromArgb(80, 0, 0)

        Label40.ForeColor = Color.FromArgb(80, 0, 0)

        Label30.ForeColor = Color.FromArgb(80, 0, 0)

        Label37.ForeColor = Color.FromArgb(80, 0, 0)
        Label37.BackColor = Color.FromArgb(80, 0, 0)
        Label36.ForeColor = Color.FromArgb(80, 0, 0)
        Label36.BackColor = Color.FromArgb(80, 0, 0)
        Label35.ForeColor = Color.FromArgb(80, 0, 0)
        Label35.BackColor = Color.FromArgb(80, 0, 0)
    End Sub
    ''' <summary>
    ''' Sets Visible on all 22 labels to isVisible and applies the Juge5R colors. Passing False
    ''' hides every label, and the colors are still set. A hidden label keeps the colors it was
    ''' given, so a later True shows the layout without another color call.
    ''' </summary>
    Public Sub Juge5f10(isVisible As Boolean)
        Label14.Visible = isVisible
        Label14.ForeColor = Color.Yellow
        Label15.Visible = isVisible
        Label15.ForeColor = Color.Yellow
        Label16.Visible = isVisible
        Label16.ForeColor = Color.FromArgb(80, 0, 0)
        Label17.Visible = isVisible
        Label17.ForeColor = Color.FromArgb(80, 0, 0)
        Label38.Visible = isVisible
        Label38.ForeColor = Color.FromArgb(80, 0, 0)

        ' Labels 18, 19 and 21 get the same colors in every method, so for them the only value
        ' that differs between the isVisible methods is Visible itself.
        Label18.Visible = isVisible
        Label18.ForeColor = Color.White
        Label18.BackColor = Color.FromArgb(80, 0, 0)
        Label19.Visible = isVisible
        Label19.ForeColor = Color.White
        Label19.BackColor = Color.FromArgb(80, 0, 0)
        Label21.Visible = isVisible
        Label21.ForeColor = Color.White
        Label21.BackColor = Color.FromArgb(80, 0, 0)

        Label24.Visible = isVisible
        Label24.ForeColor = Color.White
        Label24.BackColor = Color.FromArgb(80, 0, 0)
        Label25.Visible = isVisible
        Label25.ForeColor = Color.White
        Label25.BackColor = Color.FromArgb(80, 0, 0)
        ' Label26 and Label27 are still shown when isVisible is True, but their text blends into
        ' their dark red background in this layout.
        Label26.Visible = isVisible
        Label26.ForeColor = Color.FromArgb(80, 0, 0)
        Label26.BackColor = Color.FromArgb(80, 0, 0)
        Label27.Visible = isVisible
        Label27.ForeColor = Color.FromArgb(80, 0, 0)
        Label27.BackColor = Color.FromArgb(80, 0, 0)

        Label39.Visible = isVisible
        Label39.ForeColor = Color.FromArgb(80, 0, 0)
        Label34.Visible = isVisible
        Label34.ForeColor = Color.FromArgb(80, 0, 0)
        Label34.BackColor = Color.FromArgb(80, 0, 0)
        Label33.Visible = isVisible
        Label33.ForeColor = Color.FromArgb(80, 0, 0)
        Label33.BackColor = Color.FromArgb(80, 0, 0)
        Label32.Visible = isVisible
        Label32.ForeColor = Color.FromArgb(80, 0, 0)
        Label32.BackColor = Color.FromArgb(80, 0, 0)
        Label31.Visible = isVisible
        Label31.ForeColor = Color.FromArgb(80, 0, 0)
        Label31.BackColor = Color.FromArgb(80, 0, 0)

        Label40.Visible = isVisible
        Label40.ForeColor = Color.FromArgb(80, 0, 0)

        Label30.Visible = isVisible
        Label30.ForeColor = Color.FromArgb(80, 0, 0)

        ' Labels 35 to 37 follow the same rule as 31 to 34 in this layout: visible per isVisible,
        ' but blended dark red on dark red.
        Label37.Visible = isVisible
        Label37.ForeColor = Color.FromArgb(80, 0, 0)
        Label37.BackColor = Color.FromArgb(80, 0, 0)
        Label36.Visible = isVisible
        Label36.ForeColor = Color.FromArgb(80, 0, 0)
        Label36.BackColor = Color.FromArgb(80, 0, 0)
        Label35.Visible = isVisible
        Label35.ForeColor = Color.FromArgb(80, 0, 0)
        Label35.BackColor = Color.FromArgb(80, 0, 0)
    End Sub
    ''' <summary>
    ''' Colors for the tech variant of the Juge5R layout. Compared with Juge5R, it turns 38 and 30
    ''' yellow, and it turns 39, 40, 33, 34 and 35 to 37 white. Labels 16, 17, 26, 27, 31 and 32
    ''' stay dark red. Visible is left unchanged; Juge5avectechf10 sets the same colors and also
    ''' sets Visible.
    ''' </summary>
    Public Sub Juge5techR()
        Label14.ForeColor = Color.Yellow
        Label15.ForeColor = Color.Yellow
        Label16.ForeColor = Color.FromArgb(80, 0, 0)
        Label17.ForeColor = Color.FromArgb(80, 0, 0)
        ' Label38 turns yellow only in the methods whose names contain tech.
        Label38.ForeColor = Color.Yellow

        Label18.ForeColor = Color.White
        Label18.BackColor = Color.FromArgb(80, 0, 0)
        Label19.ForeColor = Color.White
        Label19.BackColor = Color.FromArgb(80, 0, 0)
        Label21.ForeColor = Color.White
        Label21.BackColor = Color.FromArgb(80, 0, 0)

        Label24.ForeColor = Color.White
        Label24.BackColor = Color.FromArgb(80, 0, 0)
        Label25.ForeColor = Color.White
        Label25.BackColor = Color.FromArgb(80, 0, 0)
        Label26.ForeColor = Color.FromArgb(80, 0, 0)
        Label26.BackColor = Color.FromArgb(80, 0, 0)
        Label27.ForeColor = Color.FromArgb(80, 0, 0)
        Label27.BackColor = Color.FromArgb(80, 0, 0)

        ' Only part of this block lights up here: 39, 34 and 33 get white text, while 32 and 31
        ' stay blended. In the Juge7 tech layouts all five turn white.
        Label39.ForeColor = Color.White
        Label34.ForeColor = Color.White
        Label34.BackColor = Color.FromArgb(80, 0, 0)
        Label33.ForeColor = Color.White
        Label33.BackColor = Color.FromArgb(80, 0, 0)
        Label32.ForeColor = Color.FromArgb(80, 0, 0)
        Label32.BackColor = Color.FromArgb(80, 0, 0)
        Label31.ForeColor = Color.FromArgb(80, 0, 0)
        Label31.BackColor = Color.FromArgb(80, 0, 0)

        Label40.ForeColor = Color.White

        ' Label30 turns yellow, matching Label38, in every tech layout.
        Label30.ForeColor = Color.Yellow

        Label37.ForeColor = Color.White
        Label37.BackColor = Color.FromArgb(80, 0, 0)
        Label36.ForeColor = Color.White
        Label36.BackColor = Color.FromArgb(80, 0, 0)
        Label35.ForeColor = Color.White
        Label35.BackColor = Color.FromArgb(80, 0, 0)
    End Sub
    ''' <summary>
    ''' Sets Visible on all 22 labels to isVisible and applies exactly the Juge5techR colors. After
    ''' this call, Juge5techR can be used to restore the same look without changing which labels are
    ''' shown.
    ''' </summary>
    Public Sub Juge5avectechf10(isVisible As Boolean)
        Label14.Visible = isVisible
        Label14.ForeColor = Color.Yellow
        Label15.Visible = isVisible
        Label15.ForeColor = Color.Yellow
        Label16.Visible = isVisible
        Label16.ForeColor = Color.FromArgb(80, 0, 0)
        Label17.Visible = isVisible
        Label17.ForeColor = Color.FromArgb(80, 0, 0)
        Label38.Visible = isVisible
        Label38.ForeColor = Color.Yellow

        Label18.Visible = isVisible
        Label18.ForeColor = Color.White
        Label18.BackColor = Color.FromArgb(80, 0, 0)
        Label19.Visible = isVisible
        Label19.ForeColor = Color.White
        Label19.BackColor = Color.FromArgb(80, 0, 0)
        Label21.Visible = isVisible
        Label21.ForeColor = Color.White
        Label21.BackColor = Color.FromArgb(80, 0, 0)

        Label24.Visible = isVisible
        Label24.ForeColor = Color.White
        Label24.BackColor = Color.FromArgb(80, 0, 0)
        Label25.Visible = isVisible
        Label25.ForeColor = Color.White
        Label25.BackColor = Color.FromArgb(80, 0, 0)
        Label26.Visible = isVisible
        Label26.ForeColor = Color.FromArgb(80, 0, 0)
        Label26.BackColor = Color.FromArgb(80, 0, 0)
        Label27.Visible = isVisible
        Label27.ForeColor = Color.FromArgb(80, 0, 0)
        Label27.BackColor = Color.FromArgb(80, 0, 0)

        ' When isVisible is True, 32 and 31 are still shown, but they keep blended dark red text,
        ' unlike the other three labels in this block.
        Label39.Visible = isVisible
        Label39.ForeColor = Color.White
        Label34.Visible = isVisible
        Label34.ForeColor = Color.White
        Label34.BackColor = Color.FromArgb(80, 0, 0)
        Label33.Visible = isVisible
        Label33.ForeColor = Color.White
        Label33.BackColor = Color.FromArgb(80, 0, 0)
        Label32.Visible = isVisible
        Label32.ForeColor = Color.FromArgb(80, 0, 0)
        Label32.BackColor = Color.FromArgb(80, 0, 0)
        Label31.Visible = isVisible
        Label31.ForeColor = Color.FromArgb(80, 0, 0)
        Label31.BackColor = Color.FromArgb(80, 0, 0)

        Label40.Visible = isVisible
        Label40.ForeColor = Color.White

        Label30.Visible = isVisible
        Label30.ForeColor = Color.Yellow

        Label37.Visible = isVisible
        Label37.ForeColor = Color.White
        Label37.BackColor = Color.FromArgb(80, 0, 0)
        Label36.Visible = isVisible
        Label36.ForeColor = Color.White
        Label36.BackColor = Color.FromArgb(80, 0, 0)
        Label35.Visible = isVisible
        Label35.ForeColor = Color.White
        Label35.BackColor = Color.FromArgb(80, 0, 0)
    End Sub
    ''' <summary>
    ''' Lights every label. Labels 14 to 17, 38 and 30 turn yellow, and every other label gets white
    ''' text, so no label is left in dark red. Compared with Juge5techR, the changes are 16 and 17
    ''' turning yellow and 26, 27, 31 and 32 turning white.
    ''' </summary>
    Public Sub Juge7techR1()
        Label14.ForeColor = Color.Yellow
        Label15.ForeColor = Color.Yellow
        Label16.ForeColor = Color.Yellow
        Label17.ForeColor = Color.Yellow
        Label38.ForeColor = Color.Yellow

        Label18.ForeColor = Color.White
        Label18.BackColor = Color.FromArgb(80, 0, 0)
        Label19.ForeColor = Color.White
        Label19.BackColor = Color.FromArgb(80, 0, 0)
        Label21.ForeColor = Color.White
        Label21.BackColor = Color.FromArgb(80, 0, 0)

        Label24.ForeColor = Color.White
        Label24.BackColor = Color.FromArgb(80, 0, 0)
        Label25.ForeColor = Color.White
        Label25.BackColor = Color.FromArgb(80, 0, 0)
        ' Only Label26's ForeColor is set here, so its BackColor stays as the previous call left
        ' it. After any other method in this file that BackColor is dark red. If this method runs
        ' first, the label shows with its initial BackColor.
        Label26.ForeColor = Color.White
        Label27.ForeColor = Color.White
        Label27.BackColor = Color.FromArgb(80, 0, 0)

        Label39.ForeColor = Color.White
        Label34.ForeColor = Color.White
        Label34.BackColor = Color.FromArgb(80, 0, 0)
        Label33.ForeColor = Color.White
        Label33.BackColor = Color.FromArgb(80, 0, 0)
        Label32.ForeColor = Color.White
        Label32.BackColor = Color.FromArgb(80, 0, 0)
        Label31.ForeColor = Color.White
        Label31.BackColor = Color.FromArgb(80, 0, 0)

        ' Label40 turns white in all three tech layouts and dark red in the others.
        Label40.ForeColor = Color.White

        Label30.ForeColor = Color.Yellow

        Label37.ForeColor = Color.White
        Label37.BackColor = Color.FromArgb(80, 0, 0)
        Label36.ForeColor = Color.White
        Label36.BackColor = Color.FromArgb(80, 0, 0)
        Label35.ForeColor = Color.White
        Label35.BackColor = Color.FromArgb(80, 0, 0)
    End Sub
    ''' <summary>
    ''' Sets the same properties to the same values as Juge7techR1, including leaving Label26's
    ''' BackColor unassigned, so either method gives this layout.
    ''' </summary>
    Public Sub Juge7techR2()
        Label14.ForeColor = Color.Yellow
        Label15.ForeColor = Color.Yellow
        Label16.ForeColor = Color.Yellow
        Label17.ForeColor = Color.Yellow
        Label38.ForeColor = Color.Yellow

        Label18.ForeColor = Color.White
        Label18.BackColor = Color.FromArgb(80, 0, 0)
        Label19.ForeColor = Color.White
        Label19.BackColor = Color.FromArgb(80, 0, 0)
        Label21.ForeColor = Color.White
        Label21.BackColor = Color.FromArgb(80, 0, 0)

        Label24.ForeColor = Color.White
        Label24.BackColor = Color.FromArgb(80, 0, 0)
        Label25.ForeColor = Color.White
        Label25.BackColor = Color.FromArgb(80, 0, 0)
        ' As in Juge7techR1, Label26 gets only its ForeColor here.
        Label26.ForeColor = Color.White
        Label27.ForeColor = Color.White
        Label27.BackColor = Color.FromArgb(80, 0, 0)

        Label39.ForeColor = Color.White
        Label34.ForeColor = Color.White
        Label34.BackColor = Color.FromArgb(80, 0, 0)
        Label33.ForeColor = Color.White
        Label33.BackColor = Color.FromArgb(80, 0, 0)
        Label32.ForeColor = Color.White
        Label32.BackColor = Color.FromArgb(80, 0, 0)
        Label31.ForeColor = Color.White
        Label31.BackColor = Color.FromArgb(80, 0, 0)

        Label40.ForeColor = Color.White

        Label30.ForeColor = Color.Yellow

        Label37.ForeColor = Color.White
        Label37.BackColor = Color.FromArgb(80, 0, 0)
        Label36.ForeColor = Color.White
        Label36.BackColor = Color.FromArgb(80, 0, 0)
        Label35.ForeColor = Color.White
        Label35.BackColor = Color.FromArgb(80, 0, 0)
    End Sub
    ''' <summary>
    ''' Sets Visible on all 22 labels to isVisible and applies the Juge7techR1 colors. This method
    ''' also sets Label26's BackColor to dark red, so after this call Juge7techR1 and Juge7techR2
    ''' reproduce exactly the same look.
    ''' </summary>
    Public Sub Juge7avectechf10(isVisible As Boolean)
        Label14.Visible = isVisible
        Label14.ForeColor = Color.Yellow
        Label15.Visible = isVisible
        Label15.ForeColor = Color.Yellow
        Label16.Visible = isVisible
        Label16.ForeColor = Color.Yellow
        Label17.Visible = isVisible
        Label17.ForeColor = Color.Yellow
        Label38.Visible = isVisible
        Label38.ForeColor = Color.Yellow

        Label18.Visible = isVisible
        Label18.ForeColor = Color.White
        Label18.BackColor = Color.FromArgb(80, 0, 0)
        Label19.Visible = isVisible
        Label19.ForeColor = Color.White
        Label19.BackColor = Color.FromArgb(80, 0, 0)
        Label21.Visible = isVisible
        Label21.ForeColor = Color.White
        Label21.BackColor = Color.FromArgb(80, 0, 0)

        Label24.Visible = isVisible
        Label24.ForeColor = Color.White
        Label24.BackColor = Color.FromArgb(80, 0, 0)
        Label25.Visible = isVisible
        Label25.ForeColor = Color.White
        Label25.BackColor = Color.FromArgb(80, 0, 0)
        ' Here Label26 gets its BackColor along with its ForeColor, so its white text sits on dark
        ' red like the other labels in this group.
        Label26.Visible = isVisible
        Label26.ForeColor = Color.White
        Label26.BackColor = Color.FromArgb(80, 0, 0)
        Label27.Visible = isVisible
        Label27.ForeColor = Color.White
        Label27.BackColor = Color.FromArgb(80, 0, 0)

        Label39.Visible = isVisible
        Label39.ForeColor = Color.White
        Label34.Visible = isVisible
        Label34.ForeColor = Color.White
        Label34.BackColor = Color.FromArgb(80, 0, 0)
        Label33.Visible = isVisible
        Label33.ForeColor = Color.White
        Label33.BackColor = Color.FromArgb(80, 0, 0)
        Label32.Visible = isVisible
        Label32.ForeColor = Color.White
        Label32.BackColor = Color.FromArgb(80, 0, 0)
        Label31.Visible = isVisible
        Label31.ForeColor = Color.White
        Label31.BackColor = Color.FromArgb(80, 0, 0)

        Label40.Visible = isVisible
        Label40.ForeColor = Color.White

        Label30.Visible = isVisible
        Label30.ForeColor = Color.Yellow

        Label37.Visible = isVisible
        Label37.ForeColor = Color.White
        Label37.BackColor = Color.FromArgb(80, 0, 0)
        Label36.Visible = isVisible
        Label36.ForeColor = Color.White
        Label36.BackColor = Color.FromArgb(80, 0, 0)
        Label35.Visible = isVisible
        Label35.ForeColor = Color.White
        Label35.BackColor = Color.FromArgb(80, 0, 0)
    End Sub
    ''' <summary>
    ''' Color-only layout that lights 14 to 17 in yellow and 24 to 27 in white. Labels 38, 39, 40
    ''' and 30 get dark red text, and 31 to 37 are blended. Compared with Juge5R, the only changes
    ''' are 16 and 17 turning yellow and 26 and 27 turning white.
    ''' </summary>
    Public Sub Juge7R1()
        Label14.ForeColor = Color.Yellow
        Label15.ForeColor = Color.Yellow
        Label16.ForeColor = Color.Yellow
        Label17.ForeColor = Color.Yellow
        Label38.ForeColor = Color.FromArgb(80, 0, 0)

        Label18.ForeColor = Color.White
        Label18.BackColor = Color.FromArgb(80, 0, 0)
        Label19.ForeColor = Color.White
        Label19.BackColor = Color.FromArgb(80, 0, 0)
        Label21.ForeColor = Color.White
        Label21.BackColor = Color.FromArgb(80, 0, 0)

        Label24.ForeColor = Color.White
        Label24.BackColor = Color.FromArgb(80, 0, 0)
        Label25.ForeColor = Color.White
        Label25.BackColor = Color.FromArgb(80, 0, 0)
        Label26.ForeColor = Color.White
        Label26.BackColor = Color.FromArgb(80, 0, 0)
        Label27.ForeColor = Color.White
        Label27.BackColor = Color.FromArgb(80, 0, 0)

        ' The block from 30 to 40 is dimmed exactly as in Juge5R; the tech variant of this layout
        ' lights all of it.
        Label39.ForeColor = Color.FromArgb(80, 0, 0)
        Label34.ForeColor = Color.FromArgb(80, 0, 0)
        Label34.BackColor = Color.FromArgb(80, 0, 0)
        Label33.ForeColor = Color.FromArgb(80, 0, 0)
        Label33.BackColor = Color.FromArgb(80, 0, 0)
        Label32.ForeColor = Color.FromArgb(80, 0, 0)
        Label32.BackColor = Color.FromArgb(80, 0, 0)
        Label31.ForeColor = Color.FromArgb(80, 0, 0)
        Label31.BackColor = Color.FromArgb(80, 0, 0)

        Label40.ForeColor = Color.FromArgb(80, 0, 0)

        Label30.ForeColor = Color.FromArgb(80, 0, 0)

        Label37.ForeColor = Color.FromArgb(80, 0, 0)
        Label37.BackColor = Color.FromArgb(80, 0, 0)
        Label36.ForeColor = Color.FromArgb(80, 0, 0)
        Label36.BackColor = Color.FromArgb(80, 0, 0)
        Label35.ForeColor = Color.FromArgb(80, 0, 0)
        Label35.BackColor = Color.FromArgb(80, 0, 0)
    End Sub
    ''' <summary>
    ''' Sets Visible on all 22 labels to isVisible and applies exactly the Juge7R1 colors. Juge7R1
    ''' or Juge7R2 can then restore these colors without changing visibility.
    ''' </summary>
    Public Sub Juge71f10(isVisible As Boolean)
        Label14.Visible = isVisible
        Label14.ForeColor = Color.Yellow
        Label15.Visible = isVisible
        Label15.ForeColor = Color.Yellow
        Label16.Visible = isVisible
        Label16.ForeColor = Color.Yellow
        Label17.Visible = isVisible
        Label17.ForeColor = Color.Yellow
        Label38.Visible = isVisible
        Label38.ForeColor = Color.FromArgb(80, 0, 0)

        Label18.Visible = isVisible
        Label18.ForeColor = Color.White
        Label18.BackColor = Color.FromArgb(80, 0, 0)
        Label19.Visible = isVisible
        Label19.ForeColor = Color.White
        Label19.BackColor = Color.FromArgb(80, 0, 0)
        Label21.Visible = isVisible
        Label21.ForeColor = Color.White
        Label21.BackColor = Color.FromArgb(80, 0, 0)

        Label24.Visible = isVisible
        Label24.ForeColor = Color.White
        Label24.BackColor = Color.FromArgb(80, 0, 0)
        Label25.Visible = isVisible
        Label25.ForeColor = Color.White
        Label25.BackColor = Color.FromArgb(80, 0, 0)
        ' Labels 26 and 27 are white here, which is the difference from Juge5f10 in this group.
        Label26.Visible = isVisible
        Label26.ForeColor = Color.White
        Label26.BackColor = Color.FromArgb(80, 0, 0)
        Label27.Visible = isVisible
        Label27.ForeColor = Color.White
        Label27.BackColor = Color.FromArgb(80, 0, 0)

        Label39.Visible = isVisible
        Label39.ForeColor = Color.FromArgb(80, 0, 0)
        Label34.Visible = isVisible
        Label34.ForeColor = Color.FromArgb(80, 0, 0)
        Label34.BackColor = Color.FromArgb(80, 0, 0)
        Label33.Visible = isVisible
        Label33.ForeColor = Color.FromArgb(80, 0, 0)
        Label33.BackColor = Color.FromArgb(80, 0, 0)
        Label32.Visible = isVisible
        Label32.ForeColor = Color.FromArgb(80, 0, 0)
        Label32.BackColor = Color.FromArgb(80, 0, 0)
        Label31.Visible = isVisible
        Label31.ForeColor = Color.FromArgb(80, 0, 0)
        Label31.BackColor = Color.FromArgb(80, 0, 0)

        Label40.Visible = isVisible
        Label40.ForeColor = Color.FromArgb(80, 0, 0)

        Label30.Visible = isVisible
        Label30.ForeColor = Color.FromArgb(80, 0, 0)

        Label37.Visible = isVisible
        Label37.ForeColor = Color.FromArgb(80, 0, 0)
        Label37.BackColor = Color.FromArgb(80, 0, 0)
        Label36.Visible = isVisible
        Label36.ForeColor = Color.FromArgb(80, 0, 0)
        Label36.BackColor = Color.FromArgb(80, 0, 0)
        Label35.Visible = isVisible
        Label35.ForeColor = Color.FromArgb(80, 0, 0)
        Label35.BackColor = Color.FromArgb(80, 0, 0)
    End Sub
    ''' <summary>
    ''' Sets the same properties to the same values as Juge7R1, so the two methods are
    ''' interchangeable. Like the other color-only methods, it does not change Visible.
    ''' </summary>
    Public Sub Juge7R2()
        Label14.ForeColor = Color.Yellow
        Label15.ForeColor = Color.Yellow
        Label16.ForeColor = Color.Yellow
        Label17.ForeColor = Color.Yellow
        Label38.ForeColor = Color.FromArgb(80, 0, 0)

        Label18.ForeColor = Color.White
        Label18.BackColor = Color.FromArgb(80, 0, 0)
        Label19.ForeColor = Color.White
        Label19.BackColor = Color.FromArgb(80, 0, 0)
        Label21.ForeColor = Color.White
        Label21.BackColor = Color.FromArgb(80, 0, 0)

        Label24.ForeColor = Color.White
        Label24.BackColor = Color.FromArgb(80, 0, 0)
        Label25.ForeColor = Color.White
        Label25.BackColor = Color.FromArgb(80, 0, 0)
        ' Label26 gets both colors here, unlike in the two tech color-only methods.
        Label26.ForeColor = Color.White
        Label26.BackColor = Color.FromArgb(80, 0, 0)
        Label27.ForeColor = Color.White
        Label27.BackColor = Color.FromArgb(80, 0, 0)

        Label39.ForeColor = Color.FromArgb(80, 0, 0)
        Label34.ForeColor = Color.FromArgb(80, 0, 0)
        Label34.BackColor = Color.FromArgb(80, 0, 0)
        Label33.ForeColor = Color.FromArgb(80, 0, 0)
        Label33.BackColor = Color.FromArgb(80, 0, 0)
        Label32.ForeColor = Color.FromArgb(80, 0, 0)
        Label32.BackColor = Color.FromArgb(80, 0, 0)
        Label31.ForeColor = Color.FromArgb(80, 0, 0)
        Label31.BackColor = Color.FromArgb(80, 0, 0)

        Label40.ForeColor = Color.FromArgb(80, 0, 0)

        Label30.ForeColor = Color.FromArgb(80, 0, 0)

        Label37.ForeColor = Color.FromArgb(80, 0, 0)
        Label37.BackColor = Color.FromArgb(80, 0, 0)
        Label36.ForeColor = Color.FromArgb(80, 0, 0)
        Label36.BackColor = Color.FromArgb(80, 0, 0)
        Label35.ForeColor = Color.FromArgb(80, 0, 0)
        Label35.BackColor = Color.FromArgb(80, 0, 0)
    End Sub
End Class
