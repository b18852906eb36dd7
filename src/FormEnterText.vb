''' <summary>
''' Edits the board's text and its look. Load copies the text and font from FormBoard's label, and
''' the colours and two switches from the ModuleMain fields, into the controls. The colour and font
''' dialogs change only these controls, so each button's BackColor holds its pending colour. OK
''' copies everything back to the fields, writes Plan.Dat and Options.Dat in the application folder,
''' then updates and redraws the board. Cancel touches neither the fields nor the files.
''' </summary>
Public Class FormEnterText
    Private Sub FormEnterText_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBoxText.Text = FormBoard.lblTitle.Text
        TextBoxText.Font = FormBoard.lblTitle.Font
        CheckBoxColorMode.Checked = ColorMode
        ButtonColor0.BackColor = Color0
        ButtonColor1.BackColor = Color1
        ButtonColor2.BackColor = Color2
        ButtonColor3.BackColor = Color3
        CheckBoxLunKuoXian.Checked = LunKuoXian
        ' An empty Color4 gets lime as its starting colour, so the button never shows an empty
        ' colour.
        If Color4.IsEmpty Then ButtonColor4.BackColor = Color.Lime Else ButtonColor4.BackColor = Color4
    End Sub

    Private Sub ButtonColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonColor0.Click, ButtonColor1.Click, ButtonColor2.Click, ButtonColor3.Click, ButtonColor4.Click
        ' The five buttons share this handler; sender is late-bound, so whichever button was
        ' clicked supplies and receives the colour.
        ColorDialog1.Color = sender.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then sender.BackColor = ColorDialog1.Color
    End Sub

    Private Sub ButtonFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFont.Click
        FontDialog1.Font = TextBoxText.Font
        If FontDialog1.ShowDialog() = DialogResult.OK Then TextBoxText.Font = FontDialog1.Font
    End Sub

    Private Function ArgbText(ByVal c As Color) As String
        ' Writes alpha-red-green-blue as decimals, e.g. opaque blue gives 255-0-0-255.
        Return c.A & "-" & c.R & "-" & c.G & "-" & c.B
    End Function

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' The shared fields change only here, so Cancel leaves the board's look as it was.
        ColorMode = CheckBoxColorMode.Checked
        Color0 = ButtonColor0.BackColor
        Color1 = ButtonColor1.BackColor
        Color2 = ButtonColor2.BackColor
        Color3 = ButtonColor3.BackColor
        LunKuoXian = CheckBoxLunKuoXian.Checked
        Color4 = ButtonColor4.BackColor
        mFont = TextBoxText.Font
        Dim SW As IO.StreamWriter
        SW = New IO.StreamWriter(Application.StartupPath & "\Plan.Dat", False, System.Text.Encoding.Default)
        SW.Write(TextBoxText.Text)
        SW.Close()
        ' Ten lines in a fixed order: mode, four colours, LunKuoXian, Color4, font family, size
        ' and bold; reading the file back depends on this order.
        SW = New IO.StreamWriter(Application.StartupPath & "\Options.Dat", False, System.Text.Encoding.Default)
        SW.WriteLine(ColorMode)
        SW.WriteLine(ArgbText(Color0))
        SW.WriteLine(ArgbText(Color1))
        SW.WriteLine(ArgbText(Color2))
        SW.WriteLine(ArgbText(Color3))
        SW.WriteLine(LunKuoXian)
        SW.WriteLine(ArgbText(Color4))
        SW.WriteLine(mFont.FontFamily.ToString())
        SW.WriteLine(mFont.Size)
        SW.WriteLine(mFont.Bold)
        SW.Close()
        FormBoard.lblTitle.Text = TextBoxText.Text
        FormBoard.lblTitle.Font = mFont
        ' The label must hold the new text and font before the redraw, since the redraw reads
        ' them.
        FormBoard.ReDrawForm()
        Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Close()
    End Sub
End Class
