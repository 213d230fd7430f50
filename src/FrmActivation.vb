''' <summary>
''' A borderless dialog for activating a license at one of three tiers. The user picks a tier with
''' the star buttons, which stores "1" to "3" in the form's Tag and fills a description box, then
''' types a key. OK accepts only a key that belongs to the selected tier; it then swaps the main
''' menu's activation button image and saves the key to settings. On load, a saved key selects its
''' tier again. The header panel, title and icon share mouse state to drag the window.
''' </summary>
Public Class FrmActivation
    ''' <summary>
    ''' True from a left press on the header controls until the left release; the form moves only
    ''' while this is set.
    ''' </summary>
    Private isMouseDown As Boolean = False
    ''' <summary>
    ''' Offset from the cursor to the form's top-left corner: a form at (100,50) with the cursor at
    ''' (130,60) stores (-30,-10).
    ''' </summary>
    Private mouseOffset As Point

    Public Sub New()
        InitializeComponent()
        ' Only MouseDown is wired here; MouseMove and MouseUp use Handles on the same three
        ' controls.
        AddHandler PnlHead.MouseDown, AddressOf Form_MouseDown
        AddHandler LblTitle.MouseDown, AddressOf Form_MouseDown
        AddHandler PicIcon.MouseDown, AddressOf Form_MouseDown
    End Sub

    ''' <summary>
    ''' Each rank handler lights the stars up to its level and records its tier in Tag, which
    ''' CmdOK_Click checks.
    ''' </summary>
    Private Sub Rank1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Rank1.Click
        Rank1.Image = My.Resources.Resources.star32
        Rank2.Image = My.Resources.Resources.staroff32
        Rank3.Image = My.Resources.Resources.staroff32
        ' Changing TextInfos raises TxtCodeAct_TextChanged, so choosing a tier can enable OK.
        Me.TextInfos.Text = "Cette licence vous permet de traiter les états financiers d'une seule société."
        Me.Tag = "1"
    End Sub

    Private Sub Rank2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Rank2.Click
        Rank1.Image = My.Resources.Resources.star32
        Rank2.Image = My.Resources.Resources.star32
        Rank3.Image = My.Resources.Resources.staroff32
        Me.TextInfos.Text = "Cette licence vous permet de traiter les états financiers d'un nombre allant jusqu'au 5 sociétés."
        Me.Tag = "2"
    End Sub

    Private Sub Rank3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Rank3.Click
        Rank1.Image = My.Resources.Resources.star32
        Rank2.Image = My.Resources.Resources.star32
        Rank3.Image = My.Resources.Resources.star32
        Me.TextInfos.Text = "Cette licence vous permet de traiter les états financiers d'un nombre illimité de sociétés."
        Me.Tag = "3"
    End Sub

    Private Sub CmdOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdOK.Click
        ' A key must match its own tier: the tier 2 key with tier 1 selected falls to the error
        ' branch, which exits before any setting is written.
        If Me.TxtCodeAct.Text = "KM15-02KN-ZOR6-A705" AndAlso Me.Tag = "1" Then
            My.Forms.MainMenuUI.BtnActivation.Image = My.Resources.Resources._1activation32
        ElseIf Me.TxtCodeAct.Text = "SL29-38ZR-AOR9-C625" AndAlso Me.Tag = "2" Then
            My.Forms.MainMenuUI.BtnActivation.Image = My.Resources.Resources._2activation32
        ElseIf Me.TxtCodeAct.Text = "WX75-57EV-NOR6-T250" AndAlso Me.Tag = "3" Then
            My.Forms.MainMenuUI.BtnActivation.Image = My.Resources.Resources._3activation32
        Else
            MessageBox.Show(Me, "Vérifier la clé de produit !!!", "Activation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' FrmActivation_Load reads this value back to restore the tier.
        My.Settings.product_key_liasse = Me.TxtCodeAct.Text
        My.Settings.Save()

        ' This second setting gets the same fixed value whichever tier was activated.
        My.Settings.product_key = "DF32-74LB-COR0-V508"
        My.Settings.Save()

        Clipboard.Clear()


        MessageBox.Show(Me, "Application activée,Version finale", "Activation", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub CmdExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

    Private Sub FrmActivation_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load


        ' ToString(2) keeps two version parts, so version 1.2 shows as "Version {1.2}".
        Me.TxtTitle.Text = My.Application.Info.Title & " " & String.Format("Version {0}", ("{" & My.Application.Info.Version.ToString(2)) & "}") & " " & My.Application.Info.Copyright
        ' The rank handlers ignore their arguments, so Nothing is passed. A key that matches none
        ' leaves no tier selected.
        If My.Settings.product_key_liasse = "KM15-02KN-ZOR6-A705" Then
            Rank1_Click(Nothing, Nothing)
        ElseIf My.Settings.product_key_liasse = "SL29-38ZR-AOR9-C625" Then
            Rank2_Click(Nothing, Nothing)
        ElseIf My.Settings.product_key_liasse = "WX75-57EV-NOR6-T250" Then
            Rank3_Click(Nothing, Nothing)
        Else
        End If
        ' Setting the text raises TextChanged, which refreshes the OK button's state.
        TxtCodeAct.Text = My.Settings.product_key_liasse
    End Sub

    Private Sub TxtCodeAct_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TxtCodeAct.TextChanged, TextInfos.TextChanged
        ' OK stays disabled until a key is typed and a tier has filled TextInfos.
        If Me.TxtCodeAct.Text = "" Or Me.TextInfos.Text = "" Then
            Me.CmdOK.Enabled = False
        Else
            Me.CmdOK.Enabled = True
        End If
    End Sub

    Private Sub BtnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub Form_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles LblTitle.MouseMove, PicIcon.MouseMove, PnlHead.MouseMove
        If isMouseDown = True Then
            ' Screen cursor position plus the stored offset gives the new top-left, so the grabbed
            ' point stays under the cursor.
            Dim mousePos = Control.MousePosition
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Me.Location = mousePos
        End If
    End Sub

    Private Sub Form_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles LblTitle.MouseUp, PicIcon.MouseUp, PnlHead.MouseUp
        ' Only a left release ends the drag, matching MouseDown, which starts it only on a left
        ' press.
        If e.Button = MouseButtons.Left Then
            isMouseDown = False
        End If
    End Sub

    Private Sub Form_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            isMouseDown = True
            mouseOffset = New Point(Left - MousePosition.X, Top - MousePosition.Y)
        End If
    End Sub
    Private Sub BtnMinimaze_Click(sender As System.Object, e As System.EventArgs) Handles BtnMinimaze.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
End Class
