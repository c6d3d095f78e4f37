' Recolors a fixed set of 22 labels into one of several preset lit/unlit patterns. "Lit" means
' White or Yellow text; "unlit" means text in the dark blue FromArgb(0, 0, 30), which on labels
' whose BackColor is also set matches their own background. Every method writes ForeColor on all
' 22 labels and BackColor on the same fourteen, always with the same dark blue, so the pattern
' shown depends only on the last method called. The labels form four blocks (63–60 with 43; 59–53;
' 42 with 47–44; 41 and 51 with 50–48), and the variants differ in how many labels in each block
' are lit. Methods ending in f10b repeat their counterpart's colors and also set Visible, while
' the others never touch Visible.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every method dereferences all 22 of these fields. Each must already hold a created Label
    ''' before any method here runs, otherwise the first access throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label

    ''' <summary>
    ''' Smallest plain pattern: only 59, 58 and 57 get White text, and every other label gets dark
    ''' text. It rewrites every color property the other methods use, so calling it after
    ''' Juge7techB1 fully undoes that pattern without a separate reset. Visible is left unchanged.
    ''' </summary>
    Public Sub Juge3b()
        ' For 63, 62, 61, 60 and 43 only ForeColor is written, and nothing here ever sets their
        ' BackColor. How their dark text looks therefore depends on whatever background they
        ' already have.
        Label63.ForeColor = Color.FromArgb(0, 0, 30)
        Label62.ForeColor = Color.FromArgb(0, 0, 30)
        Label61.ForeColor = Color.FromArgb(0, 0, 30)
        Label60.ForeColor = Color.FromArgb(0, 0, 30)
        Label43.ForeColor = Color.FromArgb(0, 0, 30)

        ' In block 59–53 a label is lit when it has White text over the dark back, and unlit when
        ' both ForeColor and BackColor are FromArgb(0, 0, 30), so its text matches its own
        ' background. Here the first three are lit and 56 down to 53 are unlit.
        Label59.ForeColor = Color.White
        Label59.BackColor = Color.FromArgb(0, 0, 30)
        Label58.ForeColor = Color.White
        Label58.BackColor = Color.FromArgb(0, 0, 30)
        Label57.ForeColor = Color.White
        Label57.BackColor = Color.FromArgb(0, 0, 30)
        ' BackColor is rewritten on every call even though its value never varies, so this block's
        ' look never depends on an earlier call or an initial setting.
        Label56.ForeColor = Color.FromArgb(0, 0, 30)
        Label56.BackColor = Color.FromArgb(0, 0, 30)
        Label55.ForeColor = Color.FromArgb(0, 0, 30)
        Label55.BackColor = Color.FromArgb(0, 0, 30)
        Label54.ForeColor = Color.FromArgb(0, 0, 30)
        Label54.BackColor = Color.FromArgb(0, 0, 30)
        Label53.ForeColor = Color.FromArgb(0, 0, 30)
        Label53.BackColor = Color.FromArgb(0, 0, 30)


        ' The 42/47–44 block is entirely unlit in this pattern. Label 42, like the first block,
        ' only has its ForeColor set.
        Label42.ForeColor = Color.FromArgb(0, 0, 30)
        Label47.ForeColor = Color.FromArgb(0, 0, 30)
        Label47.BackColor = Color.FromArgb(0, 0, 30)
        Label46.ForeColor = Color.FromArgb(0, 0, 30)
        Label46.BackColor = Color.FromArgb(0, 0, 30)
        Label45.ForeColor = Color.FromArgb(0, 0, 30)
        Label45.BackColor = Color.FromArgb(0, 0, 30)
        Label44.ForeColor = Color.FromArgb(0, 0, 30)
        Label44.BackColor = Color.FromArgb(0, 0, 30)


        ' The 41/51/50–48 block is unlit in every non-tech pattern; only the tech variants light
        ' it.
        Label41.ForeColor = Color.FromArgb(0, 0, 30)
        Label51.ForeColor = Color.FromArgb(0, 0, 30)
        Label50.ForeColor = Color.FromArgb(0, 0, 30)
        Label50.BackColor = Color.FromArgb(0, 0, 30)
        Label49.ForeColor = Color.FromArgb(0, 0, 30)
        Label49.BackColor = Color.FromArgb(0, 0, 30)
        Label48.ForeColor = Color.FromArgb(0, 0, 30)
        Label48.BackColor = Color.FromArgb(0, 0, 30)
    End Sub
    ''' <summary>
    ''' Applies the same colors as Juge3b and also sets Visible = isVisible on each of the 22
    ''' labels, so one call both shows or hides the whole set and applies the pattern. The methods
    ''' without an isVisible parameter never touch Visible. Labels hidden here with False therefore
    ''' stay hidden through later Juge3b or Juge5B calls until an f10b method is called with True.
    ''' </summary>
    Public Sub Juge3f10b(isVisible As Boolean)

        ' There is no per-label choice: False hides all 22 labels and True shows all 22. The
        ' colors are still written when hiding, so the labels come back in this pattern if Visible
        ' is later turned on without recoloring.
        Label63.Visible = isVisible
        Label63.ForeColor = Color.FromArgb(0, 0, 30)
        Label62.Visible = isVisible
        Label62.ForeColor = Color.FromArgb(0, 0, 30)
        Label61.Visible = isVisible
        Label61.ForeColor = Color.FromArgb(0, 0, 30)
        Label60.Visible = isVisible
        Label60.ForeColor = Color.FromArgb(0, 0, 30)
        Label43.Visible = isVisible
        Label43.ForeColor = Color.FromArgb(0, 0, 30)

        ' The same three-White rule as Juge3b applies to 59, 58 and 57, whatever isVisible is.
        Label59.Visible = isVisible
        Label59.ForeColor = Color.White
        Label59.BackColor = Color.FromArgb(0, 0, 30)
        Label58.Visible = isVisible
        Label58.ForeColor = Color.White
        Label58.BackColor = Color.FromArgb(0, 0, 30)
        Label57.Visible = isVisible
        Label57.ForeColor = Color.White
        Label57.BackColor = Color.FromArgb(0, 0, 30)
        Label56.Visible = isVisible
        Label56.ForeColor = Color.FromArgb(0, 0, 30)
        Label56.BackColor = Color.FromArgb(0, 0, 30)
        Label55.Visible = isVisible
        Label55.ForeColor = Color.FromArgb(0, 0, 30)
        Label55.BackColor = Color.FromArgb(0, 0, 30)
        Label54.Visible = isVisible
        Label54.ForeColor = Color.FromArgb(0, 0, 30)
        Label54.BackColor = Color.FromArgb(0, 0, 30)
        Label53.Visible = isVisible
        Label53.ForeColor = Color.FromArgb(0, 0, 30)
        Label53.BackColor = Color.FromArgb(0, 0, 30)


        ' 42 and 47–44 are shown or hidden together with the rest but stay dark in this level.
        Label42.Visible = isVisible
        Label42.ForeColor = Color.FromArgb(0, 0, 30)
        Label47.Visible = isVisible
        Label47.ForeColor = Color.FromArgb(0, 0, 30)
        Label47.BackColor = Color.FromArgb(0, 0, 30)
        Label46.Visible = isVisible
        Label46.ForeColor = Color.FromArgb(0, 0, 30)
        Label46.BackColor = Color.FromArgb(0, 0, 30)
        Label45.Visible = isVisible
        Label45.ForeColor = Color.FromArgb(0, 0, 30)
        Label45.BackColor = Color.FromArgb(0, 0, 30)
        Label44.Visible = isVisible
        Label44.ForeColor = Color.FromArgb(0, 0, 30)
        Label44.BackColor = Color.FromArgb(0, 0, 30)


        ' The last block is shown or hidden like the others but remains unlit, as in Juge3b.
        Label41.Visible = isVisible
        Label41.ForeColor = Color.FromArgb(0, 0, 30)
        Label51.Visible = isVisible
        Label51.ForeColor = Color.FromArgb(0, 0, 30)
        Label50.Visible = isVisible
        Label50.ForeColor = Color.FromArgb(0, 0, 30)
        Label50.BackColor = Color.FromArgb(0, 0, 30)
        Label49.Visible = isVisible
        Label49.ForeColor = Color.FromArgb(0, 0, 30)
        Label49.BackColor = Color.FromArgb(0, 0, 30)
        Label48.Visible = isVisible
        Label48.ForeColor = Color.FromArgb(0, 0, 30)
        Label48.BackColor = Color.FromArgb(0, 0, 30)
    End Sub

    ''' <summary>
    ''' Keeps Juge3b's second block (59–57 White) and adds the tech highlights: 43 and 51 turn
    ''' Yellow, and 42, 41 and 50–48 turn White, while 47–44 stay dark. Across the tech levels only
    ''' three counts grow, as lit labels in 63–60 / 59–53 / 47–44: 0/3/0 here, 2/5/2 in Juge5techB
    ''' and 4/7/4 in Juge7techB1.
    ''' </summary>
    Public Sub Juge3techB()

        Label63.ForeColor = Color.FromArgb(0, 0, 30)
        Label62.ForeColor = Color.FromArgb(0, 0, 30)
        Label61.ForeColor = Color.FromArgb(0, 0, 30)
        Label60.ForeColor = Color.FromArgb(0, 0, 30)
        ' Label 43 is Yellow in every tech variant and dark in every non-tech one, including the
        ' f10b forms.
        Label43.ForeColor = Color.Yellow

        Label59.ForeColor = Color.White
        Label59.BackColor = Color.FromArgb(0, 0, 30)
        Label58.ForeColor = Color.White
        Label58.BackColor = Color.FromArgb(0, 0, 30)
        Label57.ForeColor = Color.White
        Label57.BackColor = Color.FromArgb(0, 0, 30)
        Label56.ForeColor = Color.FromArgb(0, 0, 30)
        Label56.BackColor = Color.FromArgb(0, 0, 30)
        Label55.ForeColor = Color.FromArgb(0, 0, 30)
        Label55.BackColor = Color.FromArgb(0, 0, 30)
        Label54.ForeColor = Color.FromArgb(0, 0, 30)
        Label54.BackColor = Color.FromArgb(0, 0, 30)
        Label53.ForeColor = Color.FromArgb(0, 0, 30)
        Label53.BackColor = Color.FromArgb(0, 0, 30)


        ' 42 is lit White, but the four labels 47–44 below it stay dark at this level.
        Label42.ForeColor = Color.White
        Label47.ForeColor = Color.FromArgb(0, 0, 30)
        Label47.BackColor = Color.FromArgb(0, 0, 30)
        Label46.ForeColor = Color.FromArgb(0, 0, 30)
        Label46.BackColor = Color.FromArgb(0, 0, 30)
        Label45.ForeColor = Color.FromArgb(0, 0, 30)
        Label45.BackColor = Color.FromArgb(0, 0, 30)
        Label44.ForeColor = Color.FromArgb(0, 0, 30)
        Label44.BackColor = Color.FromArgb(0, 0, 30)


        ' This block is lit identically in every tech variant (41 and 50–48 White, 51 Yellow), so
        ' a change to it must be repeated in each of those methods to keep them consistent.
        Label41.ForeColor = Color.White
        ' Label 51 is the only label outside the first block that ever turns Yellow.
        Label51.ForeColor = Color.Yellow
        Label50.ForeColor = Color.White
        Label50.BackColor = Color.FromArgb(0, 0, 30)
        Label49.ForeColor = Color.White
        Label49.BackColor = Color.FromArgb(0, 0, 30)
        Label48.ForeColor = Color.White
        Label48.BackColor = Color.FromArgb(0, 0, 30)
    End Sub

    ''' <summary>
    ''' Applies exactly Juge3techB's colors and sets Visible = isVisible on each label, making it
    ''' the tech counterpart of Juge3f10b.
    ''' </summary>
    Public Sub Juge3avectechf10b(isVisible As Boolean)

        Label63.Visible = isVisible
        Label63.ForeColor = Color.FromArgb(0, 0, 30)
        Label62.Visible = isVisible
        Label62.ForeColor = Color.FromArgb(0, 0, 30)
        Label61.Visible = isVisible
        Label61.ForeColor = Color.FromArgb(0, 0, 30)
        Label60.Visible = isVisible
        Label60.ForeColor = Color.FromArgb(0, 0, 30)
        Label43.Visible = isVisible
        ' Label 43 is Yellow here, unlike in Juge3f10b, and this is the first-block difference
        ' between the two f10b forms of level 3.
        Label43.ForeColor = Color.Yellow

        Label59.Visible = isVisible
        Label59.ForeColor = Color.White
        Label59.BackColor = Color.FromArgb(0, 0, 30)
        Label58.Visible = isVisible
        Label58.ForeColor = Color.White
        Label58.BackColor = Color.FromArgb(0, 0, 30)
        Label57.Visible = isVisible
        Label57.ForeColor = Color.White
        Label57.BackColor = Color.FromArgb(0, 0, 30)
        Label56.Visible = isVisible
        Label56.ForeColor = Color.FromArgb(0, 0, 30)
        Label56.BackColor = Color.FromArgb(0, 0, 30)
        Label55.Visible = isVisible
        Label55.ForeColor = Color.FromArgb(0, 0, 30)
        Label55.BackColor = Color.FromArgb(0, 0, 30)
        Label54.Visible = isVisible
        Label54.ForeColor = Color.FromArgb(0, 0, 30)
        Label54.BackColor = Color.FromArgb(0, 0, 30)
        Label53.Visible = isVisible
        Label53.ForeColor = Color.FromArgb(0, 0, 30)
        Label53.BackColor = Color.FromArgb(0, 0, 30)


        ' 42 is White while 47–44 stay dark, matching Juge3techB.
        Label42.Visible = isVisible
        Label42.ForeColor = Color.White
        Label47.Visible = isVisible
        Label47.ForeColor = Color.FromArgb(0, 0, 30)
        Label47.BackColor = Color.FromArgb(0, 0, 30)
        Label46.Visible = isVisible
        Label46.ForeColor = Color.FromArgb(0, 0, 30)
        Label46.BackColor = Color.FromArgb(0, 0, 30)
        Label45.Visible = isVisible
        Label45.ForeColor = Color.FromArgb(0, 0, 30)
        Label45.BackColor = Color.FromArgb(0, 0, 30)
        Label44.Visible = isVisible
        Label44.ForeColor = Color.FromArgb(0, 0, 30)
        Label44.BackColor = Color.FromArgb(0, 0, 30)


        ' The tech highlights on the last block are applied even when isVisible is False, so they
        ' are already in place whenever the labels are next shown.
        Label41.Visible = isVisible
        Label41.ForeColor = Color.White
        Label51.Visible = isVisible
        Label51.ForeColor = Color.Yellow
        Label50.Visible = isVisible
        Label50.ForeColor = Color.White
        Label50.BackColor = Color.FromArgb(0, 0, 30)
        Label49.Visible = isVisible
        Label49.ForeColor = Color.White
        Label49.BackColor = Color.FromArgb(0, 0, 30)
        Label48.Visible = isVisible
        Label48.ForeColor = Color.White
        Label48.BackColor = Color.FromArgb(0, 0, 30)
    End Sub

    ''' <summary>
    ''' One step up from Juge3b: 63 and 62 turn Yellow and five labels (59–55) turn White, while 61,
    ''' 60, 43 and the two lower blocks stay dark. As a worked count, the first block has 2 of 63–60
    ''' lit and the second has 5 of 7.
    ''' </summary>
    Public Sub Juge5B()
        ' Yellow in 63–60 fills from 63 downward: none at level 3, 63 and 62 here, and all four in
        ' the Juge7 methods.
        Label63.ForeColor = Color.Yellow
        Label62.ForeColor = Color.Yellow
        Label61.ForeColor = Color.FromArgb(0, 0, 30)
        Label60.ForeColor = Color.FromArgb(0, 0, 30)
        Label43.ForeColor = Color.FromArgb(0, 0, 30)

        Label59.ForeColor = Color.White
        Label59.BackColor = Color.FromArgb(0, 0, 30)
        Label58.ForeColor = Color.White
        Label58.BackColor = Color.FromArgb(0, 0, 30)
        Label57.ForeColor = Color.White
        Label57.BackColor = Color.FromArgb(0, 0, 30)
        ' 56 and 55 are the two labels added on top of Juge3b's three. 54 and 53 stay unlit until
        ' the Juge7 methods.
        Label56.ForeColor = Color.White
        Label56.BackColor = Color.FromArgb(0, 0, 30)
        Label55.ForeColor = Color.White
        Label55.BackColor = Color.FromArgb(0, 0, 30)
        Label54.ForeColor = Color.FromArgb(0, 0, 30)
        Label54.BackColor = Color.FromArgb(0, 0, 30)
        Label53.ForeColor = Color.FromArgb(0, 0, 30)
        Label53.BackColor = Color.FromArgb(0, 0, 30)


        Label42.ForeColor = Color.FromArgb(0, 0, 30)
        Label47.ForeColor = Color.FromArgb(0, 0, 30)
        Label47.BackColor = Color.FromArgb(0, 0, 30)
        Label46.ForeColor = Color.FromArgb(0, 0, 30)
        Label46.BackColor = Color.FromArgb(0, 0, 30)
        Label45.ForeColor = Color.FromArgb(0, 0, 30)
        Label45.BackColor = Color.FromArgb(0, 0, 30)
        Label44.ForeColor = Color.FromArgb(0, 0, 30)
        Label44.BackColor = Color.FromArgb(0, 0, 30)


        Label41.ForeColor = Color.FromArgb(0, 0, 30)
        Label51.ForeColor = Color.FromArgb(0, 0, 30)
        Label50.ForeColor = Color.FromArgb(0, 0, 30)
        Label50.BackColor = Color.FromArgb(0, 0, 30)
        Label49.ForeColor = Color.FromArgb(0, 0, 30)
        Label49.BackColor = Color.FromArgb(0, 0, 30)
        Label48.ForeColor = Color.FromArgb(0, 0, 30)
        Label48.BackColor = Color.FromArgb(0, 0, 30)
    End Sub
    ''' <summary>
    ''' Applies the same colors as Juge5B and sets Visible = isVisible on all 22 labels, following
    ''' the same hiding rules as Juge3f10b.
    ''' </summary>
    Public Sub Juge5f10b(isVisible As Boolean)
        Label63.Visible = isVisible
        Label63.ForeColor = Color.Yellow
        ' 63 and 62 get Yellow even when hidden, so showing them later reveals the level-5 first
        ' block without another call.
        Label62.Visible = isVisible
        Label62.ForeColor = Color.Yellow
        Label61.Visible = isVisible
        Label61.ForeColor = Color.FromArgb(0, 0, 30)
        Label60.Visible = isVisible
        Label60.ForeColor = Color.FromArgb(0, 0, 30)
        Label43.Visible = isVisible
        Label43.ForeColor = Color.FromArgb(0, 0, 30)

        Label59.Visible = isVisible
        Label59.ForeColor = Color.White
        Label59.BackColor = Color.FromArgb(0, 0, 30)
        Label58.Visible = isVisible
        Label58.ForeColor = Color.White
        Label58.BackColor = Color.FromArgb(0, 0, 30)
        Label57.Visible = isVisible
        Label57.ForeColor = Color.White
        Label57.BackColor = Color.FromArgb(0, 0, 30)
        Label56.Visible = isVisible
        Label56.ForeColor = Color.White
        Label56.BackColor = Color.FromArgb(0, 0, 30)
        Label55.Visible = isVisible
        Label55.ForeColor = Color.White
        Label55.BackColor = Color.FromArgb(0, 0, 30)
        Label54.Visible = isVisible
        Label54.ForeColor = Color.FromArgb(0, 0, 30)
        Label54.BackColor = Color.FromArgb(0, 0, 30)
        Label53.Visible = isVisible
        Label53.ForeColor = Color.FromArgb(0, 0, 30)
        Label53.BackColor = Color.FromArgb(0, 0, 30)


        Label42.Visible = isVisible
        Label42.ForeColor = Color.FromArgb(0, 0, 30)
        Label47.Visible = isVisible
        Label47.ForeColor = Color.FromArgb(0, 0, 30)
        Label47.BackColor = Color.FromArgb(0, 0, 30)
        Label46.Visible = isVisible
        Label46.ForeColor = Color.FromArgb(0, 0, 30)
        Label46.BackColor = Color.FromArgb(0, 0, 30)
        Label45.Visible = isVisible
        Label45.ForeColor = Color.FromArgb(0, 0, 30)
        Label45.BackColor = Color.FromArgb(0, 0, 30)
        Label44.Visible = isVisible
        Label44.ForeColor = Color.FromArgb(0, 0, 30)
        Label44.BackColor = Color.FromArgb(0, 0, 30)


        ' The last block is left unlit, as in every non-tech pattern.
        Label41.Visible = isVisible
        Label41.ForeColor = Color.FromArgb(0, 0, 30)
        Label51.Visible = isVisible
        Label51.ForeColor = Color.FromArgb(0, 0, 30)
        Label50.Visible = isVisible
        Label50.ForeColor = Color.FromArgb(0, 0, 30)
        Label50.BackColor = Color.FromArgb(0, 0, 30)
        Label49.Visible = isVisible
        Label49.ForeColor = Color.FromArgb(0, 0, 30)
        Label49.BackColor = Color.FromArgb(0, 0, 30)
        Label48.Visible = isVisible
        Label48.ForeColor = Color.FromArgb(0, 0, 30)
        Label48.BackColor = Color.FromArgb(0, 0, 30)
    End Sub
    ''' <summary>
    ''' Combines Juge5B's first two blocks with the tech highlights. In the third block, 42, 47 and
    ''' 46 are White, while 45 and 44 stay dark.
    ''' </summary>
    Public Sub Juge5techB()
        Label63.ForeColor = Color.Yellow
        Label62.ForeColor = Color.Yellow
        Label61.ForeColor = Color.FromArgb(0, 0, 30)
        Label60.ForeColor = Color.FromArgb(0, 0, 30)
        Label43.ForeColor = Color.Yellow

        Label59.ForeColor = Color.White
        Label59.BackColor = Color.FromArgb(0, 0, 30)
        Label58.ForeColor = Color.White
        Label58.BackColor = Color.FromArgb(0, 0, 30)
        Label57.ForeColor = Color.White
        Label57.BackColor = Color.FromArgb(0, 0, 30)
        Label56.ForeColor = Color.White
        Label56.BackColor = Color.FromArgb(0, 0, 30)
        Label55.ForeColor = Color.White
        Label55.BackColor = Color.FromArgb(0, 0, 30)
        Label54.ForeColor = Color.FromArgb(0, 0, 30)
        Label54.BackColor = Color.FromArgb(0, 0, 30)
        Label53.ForeColor = Color.FromArgb(0, 0, 30)
        Label53.BackColor = Color.FromArgb(0, 0, 30)


        ' In the 42/47–44 block the lit labels grow from 47 downward: none in Juge3techB, 47 and
        ' 46 here, and all four in Juge7techB1.
        Label42.ForeColor = Color.White
        Label47.ForeColor = Color.White
        Label47.BackColor = Color.FromArgb(0, 0, 30)
        Label46.ForeColor = Color.White
        Label46.BackColor = Color.FromArgb(0, 0, 30)
        ' 45 and 44 stay dark at this level and are lit only in the Juge7 methods.
        Label45.ForeColor = Color.FromArgb(0, 0, 30)
        Label45.BackColor = Color.FromArgb(0, 0, 30)
        Label44.ForeColor = Color.FromArgb(0, 0, 30)
        Label44.BackColor = Color.FromArgb(0, 0, 30)


        Label41.ForeColor = Color.White
        Label51.ForeColor = Color.Yellow
        Label50.ForeColor = Color.White
        Label50.BackColor = Color.FromArgb(0, 0, 30)
        Label49.ForeColor = Color.White
        Label49.BackColor = Color.FromArgb(0, 0, 30)
        Label48.ForeColor = Color.White
        Label48.BackColor = Color.FromArgb(0, 0, 30)
    End Sub
    ''' <summary>
    ''' Applies exactly Juge5techB's colors and sets Visible = isVisible on each label, making it
    ''' the tech counterpart of Juge5f10b.
    ''' </summary>
    Public Sub Juge5avectechf10b(isVisible As Boolean)

        Label63.Visible = isVisible
        Label63.ForeColor = Color.Yellow
        Label62.Visible = isVisible
        Label62.ForeColor = Color.Yellow
        Label61.Visible = isVisible
        Label61.ForeColor = Color.FromArgb(0, 0, 30)
        Label60.Visible = isVisible
        Label60.ForeColor = Color.FromArgb(0, 0, 30)
        Label43.Visible = isVisible
        Label43.ForeColor = Color.Yellow

        Label59.Visible = isVisible
        Label59.ForeColor = Color.White
        Label59.BackColor = Color.FromArgb(0, 0, 30)
        Label58.Visible = isVisible
        Label58.ForeColor = Color.White
        Label58.BackColor = Color.FromArgb(0, 0, 30)
        Label57.Visible = isVisible
        Label57.ForeColor = Color.White
        Label57.BackColor = Color.FromArgb(0, 0, 30)
        Label56.Visible = isVisible
        Label56.ForeColor = Color.White
        Label56.BackColor = Color.FromArgb(0, 0, 30)
        Label55.Visible = isVisible
        Label55.ForeColor = Color.White
        Label55.BackColor = Color.FromArgb(0, 0, 30)
        Label54.Visible = isVisible
        Label54.ForeColor = Color.FromArgb(0, 0, 30)
        Label54.BackColor = Color.FromArgb(0, 0, 30)
        Label53.Visible = isVisible
        Label53.ForeColor = Color.FromArgb(0, 0, 30)
        Label53.BackColor = Color.FromArgb(0, 0, 30)


        ' 42, 47 and 46 are White here, exactly as in Juge5techB, so switching between the two
        ' differs only in Visible.
        Label42.Visible = isVisible
        Label42.ForeColor = Color.White
        Label47.Visible = isVisible
        Label47.ForeColor = Color.White
        Label47.BackColor = Color.FromArgb(0, 0, 30)
        Label46.Visible = isVisible
        Label46.ForeColor = Color.White
        Label46.BackColor = Color.FromArgb(0, 0, 30)
        Label45.Visible = isVisible
        Label45.ForeColor = Color.FromArgb(0, 0, 30)
        Label45.BackColor = Color.FromArgb(0, 0, 30)
        Label44.Visible = isVisible
        Label44.ForeColor = Color.FromArgb(0, 0, 30)
        Label44.BackColor = Color.FromArgb(0, 0, 30)


        Label41.Visible = isVisible
        Label41.ForeColor = Color.White
        Label51.Visible = isVisible
        Label51.ForeColor = Color.Yellow
        Label50.Visible = isVisible
        Label50.ForeColor = Color.White
        Label50.BackColor = Color.FromArgb(0, 0, 30)
        Label49.Visible = isVisible
        Label49.ForeColor = Color.White
        Label49.BackColor = Color.FromArgb(0, 0, 30)
        Label48.Visible = isVisible
        Label48.ForeColor = Color.White
        Label48.BackColor = Color.FromArgb(0, 0, 30)
    End Sub

    ''' <summary>
    ''' Fullest pattern: every label in every block is lit, with Yellow for 63–60, 43 and 51 and
    ''' White for the rest, over the same dark BackColor on the fourteen labels. Like the other
    ''' methods without an isVisible parameter, it leaves Visible untouched, so its result only
    ''' shows if the labels are already visible.
    ''' </summary>
    Public Sub Juge7techB1()
        Label63.ForeColor = Color.Yellow
        Label62.ForeColor = Color.Yellow
        Label61.ForeColor = Color.Yellow
        Label60.ForeColor = Color.Yellow
        Label43.ForeColor = Color.Yellow

        Label59.ForeColor = Color.White
        Label59.BackColor = Color.FromArgb(0, 0, 30)
        Label58.ForeColor = Color.White
        Label58.BackColor = Color.FromArgb(0, 0, 30)
        Label57.ForeColor = Color.White
        Label57.BackColor = Color.FromArgb(0, 0, 30)
        Label56.ForeColor = Color.White
        Label56.BackColor = Color.FromArgb(0, 0, 30)
        Label55.ForeColor = Color.White
        Label55.BackColor = Color.FromArgb(0, 0, 30)
        ' 54 and 53 are lit only in Juge7techB1 and Juge7techB2, which completes the 7-of-7 count
        ' for block 59–53.
        Label54.ForeColor = Color.White
        Label54.BackColor = Color.FromArgb(0, 0, 30)
        Label53.ForeColor = Color.White
        Label53.BackColor = Color.FromArgb(0, 0, 30)


        Label42.ForeColor = Color.White
        Label47.ForeColor = Color.White
        Label47.BackColor = Color.FromArgb(0, 0, 30)
        Label46.ForeColor = Color.White
        Label46.BackColor = Color.FromArgb(0, 0, 30)
        ' 45 and 44 complete the 4-of-4 count for block 47–44, which happens only at this level.
        Label45.ForeColor = Color.White
        Label45.BackColor = Color.FromArgb(0, 0, 30)
        Label44.ForeColor = Color.White
        Label44.BackColor = Color.FromArgb(0, 0, 30)


        Label41.ForeColor = Color.White
        Label51.ForeColor = Color.Yellow
        Label50.ForeColor = Color.White
        Label50.BackColor = Color.FromArgb(0, 0, 30)
        Label49.ForeColor = Color.White
        Label49.BackColor = Color.FromArgb(0, 0, 30)
        Label48.ForeColor = Color.White
        Label48.BackColor = Color.FromArgb(0, 0, 30)
    End Sub
    ''' <summary>
    ''' Writes the same values to the same properties as Juge7techB1, so either can be called with
    ''' no visible difference. A change meant for both must be made in both.
    ''' </summary>
    Public Sub Juge7techB2()
        Label63.ForeColor = Color.Yellow
        Label62.ForeColor = Color.Yellow
        Label61.ForeColor = Color.Yellow
        Label60.ForeColor = Color.Yellow
        Label43.ForeColor = Color.Yellow

        Label59.ForeColor = Color.White
        Label59.BackColor = Color.FromArgb(0, 0, 30)
        Label58.ForeColor = Color.White
        Label58.BackColor = Color.FromArgb(0, 0, 30)
        Label57.ForeColor = Color.White
        Label57.BackColor = Color.FromArgb(0, 0, 30)
        Label56.ForeColor = Color.White
        Label56.BackColor = Color.FromArgb(0, 0, 30)
        Label55.ForeColor = Color.White
        Label55.BackColor = Color.FromArgb(0, 0, 30)
        Label54.ForeColor = Color.White
        Label54.BackColor = Color.FromArgb(0, 0, 30)
        Label53.ForeColor = Color.White
        Label53.BackColor = Color.FromArgb(0, 0, 30)


        Label42.ForeColor = Color.White
        Label47.ForeColor = Color.White
        Label47.BackColor = Color.FromArgb(0, 0, 30)
        Label46.ForeColor = Color.White
        Label46.BackColor = Color.FromArgb(0, 0, 30)
        Label45.ForeColor = Color.White
        Label45.BackColor = Color.FromArgb(0, 0, 30)
        Label44.ForeColor = Color.White
        Label44.BackColor = Color.FromArgb(0, 0, 30)


        Label41.ForeColor = Color.White
        Label51.ForeColor = Color.Yellow
        Label50.ForeColor = Color.White
        Label50.BackColor = Color.FromArgb(0, 0, 30)
        Label49.ForeColor = Color.White
        Label49.BackColor = Color.FromArgb(0, 0, 30)
        Label48.ForeColor = Color.White
        Label48.BackColor = Color.FromArgb(0, 0, 30)
    End Sub
End Class
