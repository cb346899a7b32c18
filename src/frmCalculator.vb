' Scores a domain name and turns the score into an estimated dollar price. The user fills in
' entries across several panels, and the toolbar and step buttons choose which panels are visible.
' The calculate handler turns the domain length, word count, industry, three ratings and two
' yes/no flags into eight point scores. It stores their sum in TotalDVI and the price in
' TotalDollar. Print, Save and Export read those two fields, so they show the last calculation,
' not later edits. An on-screen keyboard types into a floating text box laid over the clicked
' field, and that box copies its text back to the field named by its Tag.
Imports System.Drawing.Printing

Partial Public Class frmCalculator
    Inherits System.Windows.Forms.Form

    ' The last Step 3 result, read by the printout, Save and Export.
    Dim TotalDVI As Double
    ''' <summary>
    ''' Estimated dollar value from the last Step 3 run. It is 0 before any run. It keeps its
    ''' previous value when ComboBox1 holds none of the seven extensions that Step 3 prices.
    ''' </summary>
    Dim TotalDollar As Double

    ''' <summary>
    ''' Draws a single page, because HasMorePages is never set. The title goes at y=100 and each
    ''' later line sits 30 units below the one before, down to y=800. Check boxes and radio buttons
    ''' print as True or False. The last two lines come from the fields, not from the current
    ''' entries.
    ''' </summary>
    Private Sub PrintPageHandler(ByVal sender As Object, ByVal args As PrintPageEventArgs)

        ' A new pair of fonts is made for each page, and Using disposes them once the page is
        ' drawn.
        Using titleFont As New Font("Arial", 14, FontStyle.Bold), lineFont As New Font("Arial", 12, FontStyle.Regular)
            args.Graphics.DrawString("Domain Value Index (DVI) for: www." & txtUrl.Text & "." & ComboBox1.Text, titleFont, Brushes.Black, 100, 100)
            args.Graphics.DrawString("Appraisal Number: " & txtNumber.Text, lineFont, Brushes.Black, 100, 140)
            args.Graphics.DrawString("Appraiser's Name: " & txtName.Text, lineFont, Brushes.Black, 100, 170)
            args.Graphics.DrawString("Comments: " & txtComments.Text, lineFont, Brushes.Black, 100, 200)
            ' Each of the twelve industry buttons gets its own line, so the page shows one True
            ' and the rest False, rather than naming the chosen industry as Save does.
            args.Graphics.DrawString("Business Industry: " & optBusiness.Checked, lineFont, Brushes.Black, 100, 230)
            args.Graphics.DrawString("General Industry: " & optGeneral.Checked, lineFont, Brushes.Black, 100, 260)
            args.Graphics.DrawString("Adult Industry: " & optAdult.Checked, lineFont, Brushes.Black, 100, 290)
            args.Graphics.DrawString("Personal Industry: " & optPersonal.Checked, lineFont, Brushes.Black, 100, 320)
            args.Graphics.DrawString("Hobby Industry: " & optHobby.Checked, lineFont, Brushes.Black, 100, 350)
            args.Graphics.DrawString("News Industry: " & optNews.Checked, lineFont, Brushes.Black, 100, 380)
            args.Graphics.DrawString("Entertainment Industry: " & optEntertainment.Checked, lineFont, Brushes.Black, 100, 410)
            args.Graphics.DrawString("Science Industry: " & optScience.Checked, lineFont, Brushes.Black, 100, 440)
            args.Graphics.DrawString("Travel Industry: " & optTravel.Checked, lineFont, Brushes.Black, 100, 470)
            args.Graphics.DrawString("Sports Industry: " & optSports.Checked, lineFont, Brushes.Black, 100, 500)
            args.Graphics.DrawString("Affiliate Industry: " & optAffiliate.Checked, lineFont, Brushes.Black, 100, 530)
            args.Graphics.DrawString("Portal Industry: " & optPortal.Checked, lineFont, Brushes.Black, 100, 560)
            args.Graphics.DrawString("Spelling: " & NumericSpelling.Value, lineFont, Brushes.Black, 100, 590)
            args.Graphics.DrawString("Applicability: " & NumericApplicability.Value, lineFont, Brushes.Black, 100, 620)
            args.Graphics.DrawString("Word Count: " & NumericWordCount.Value, lineFont, Brushes.Black, 100, 650)
            args.Graphics.DrawString("Population: " & NumericPopulation.Value, lineFont, Brushes.Black, 100, 680)
            args.Graphics.DrawString("Abbreviations: " & RadioAbbreviations.Checked, lineFont, Brushes.Black, 100, 710)
            args.Graphics.DrawString("Hyphenations: " & RadioHyphenations.Checked, lineFont, Brushes.Black, 100, 740)
            ' These two lines print whatever Step 3 last stored, or 0 if Step 3 has not run yet.
            args.Graphics.DrawString("Domain DVI Value: " & TotalDVI, lineFont, Brushes.Black, 100, 770)
            args.Graphics.DrawString("Domain Estimated Value: $" & TotalDollar, lineFont, Brushes.Black, 100, 800)
        End Using

    End Sub
    ''' <summary>
    ''' At startup only TableLayoutPanel1 is shown, and the floating box is hidden until a field is
    ''' clicked. Panel17 is not touched here, unlike in the toolbar handlers.
    ''' </summary>
    Private Sub frmCalculator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Sets the title bar text.
        Me.Text = "Domain Value Calculator " & Chr(&HA9) & " 2007 Bluefield Apps"

        TableLayoutPanel1.Visible = True
        GroupBox1.Visible = False
        TableLayoutPanel2.Visible = False
        Panel8.Visible = False
        Panel19.Visible = False
        txtFloating.Visible = False
    End Sub

    ''' <summary>
    ''' Focus must move first, because SendKeys.Send delivers keys to the focused control. Without
    ''' it the caption would go to the button just clicked. The caption is sent, so what is typed
    ''' follows the key's label.
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        txtFloating.Focus()
        SendKeys.Send(btn1.Text)
    End Sub

    Private Sub TableLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub

    ''' <summary>
    ''' Shows TableLayoutPanel1 and Panel19 and hides the other panels and the floating box.
    ''' Button44_Click gives the same layout.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        TableLayoutPanel1.Visible = True
        GroupBox1.Visible = False
        TableLayoutPanel2.Visible = False
        Panel8.Visible = False
        Panel19.Visible = True
        Panel17.Visible = False
        txtFloating.Visible = False
    End Sub

    ''' <summary>
    ''' Shows GroupBox1 and TableLayoutPanel2 only, and hides the floating box so it is not left
    ''' over a field that is no longer visible.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        TableLayoutPanel1.Visible = False
        GroupBox1.Visible = True
        TableLayoutPanel2.Visible = True
        Panel8.Visible = False
        Panel19.Visible = False
        Panel17.Visible = False
        txtFloating.Visible = False
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    ''' <summary>
    ''' Shows Panel8 alone and recalculates every score from the current entries. Each score is
    ''' written as text into its box. The total line reads them back with Val and adds all eight, so
    ''' a score typed into a box by hand would not survive the next run. The Calculate button and
    ''' the third toolbar button both run this.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click, btnCalculate.Click
        TableLayoutPanel1.Visible = False
        GroupBox1.Visible = False
        TableLayoutPanel2.Visible = False
        Panel8.Visible = True
        Panel19.Visible = False
        Panel17.Visible = False
        txtFloating.Visible = False

        txtCharacterCount.Text = 200 - 2 * txtUrl.TextLength
        ' The word score is 200 less 20 points per word. Two words give 160, and ten words give 0.
        txtWordCount.Text = 200 - 20 * Val(NumericWordCount.Value)

        ' The twelve Ifs are separate, but the industry radio buttons are mutually exclusive, so
        ' at most one sets the score, from 90 (General) up to 200 (Business). If none is checked,
        ' the box keeps whatever text it already held.
        If optBusiness.Checked = True Then
            txtIndustryScore.Text = 200
        End If
        If optGeneral.Checked = True Then
            txtIndustryScore.Text = 90
        End If
        If optAdult.Checked = True Then
            txtIndustryScore.Text = 170
        End If
        If optPersonal.Checked = True Then
            txtIndustryScore.Text = 100
        End If
        If optHobby.Checked = True Then
            txtIndustryScore.Text = 110
        End If
        If optNews.Checked = True Then
            txtIndustryScore.Text = 160
        End If
        If optEntertainment.Checked = True Then
            txtIndustryScore.Text = 180
        End If
        If optScience.Checked = True Then
            txtIndustryScore.Text = 150
        End If
        If optTravel.Checked = True Then
            txtIndustryScore.Text = 190
        End If
        If optSports.Checked = True Then
            txtIndustryScore.Text = 140
        End If
        If optAffiliate.Checked = True Then
            txtIndustryScore.Text = 130
        End If
        If optPortal.Checked = True Then
            txtIndustryScore.Text = 120
        End If


        ' The three 0 to 100 ratings are each doubled, so a rating of 50 scores 100 and the three
        ' together range from 0 to 600.
        txtApplicabilityScore.Text = 2 * Val(NumericApplicability.Value)
        txtPopulationScore.Text = 2 * Val(NumericPopulation.Value)
        txtSpellingScore.Text = 2 * Val(NumericSpelling.Value)

        ' A checked flag costs 50 points and an unchecked one adds 50, so each flag moves the
        ' total by 100 between its two states.
        If RadioAbbreviations.Checked = True Then
            txtAbbreviationScore.Text = -50
        Else : txtAbbreviationScore.Text = 50
        End If

        If RadioHyphenations.Checked = True Then
            txtHyphenationScore.Text = -50
        Else : txtHyphenationScore.Text = 50
        End If

        'math for total sum of points
        TotalDVI = Val(txtCharacterCount.Text) + Val(txtWordCount.Text) + Val(txtIndustryScore.Text) + Val(txtApplicabilityScore.Text) + Val(txtPopulationScore.Text) + Val(txtSpellingScore.Text) + Val(txtAbbreviationScore.Text) + Val(txtHyphenationScore.Text)

        'response text display for total sum of points
        lblDVI.Text = "Total Score DVI (Domain Value Index) = " & TotalDVI

        'math for estimated value conversion with user option set to .COM domain value
        If ComboBox1.Text = "com" Then
            ' Worked example: books (190), one word (180), Business (200), applicability 50 (100),
            ' population 40 (80), spelling 90 (180), no abbreviation (+50), hyphenated (-50). The
            ' DVI is 930, and .com gives 930 × 15 = $13950.
            TotalDollar = TotalDVI * 15
        End If

        ' The other extensions scale the .com rate of 15 per point. For .net the factor is 0.9, so
        ' a DVI of 930 gives about $12555.
        If ComboBox1.Text = "net" Then
            TotalDollar = TotalDVI * 15 * 0.9
        End If

        If ComboBox1.Text = "info" Then
            TotalDollar = TotalDVI * 15 * 0.6
        End If

        'math for estimated value conversion with user option set to .ORG domain value
        If ComboBox1.Text = "org" Then
            TotalDollar = TotalDVI * 15 * 0.8
        End If

        'math for estimated value conversion with user option set to .BIZ domain value
        If ComboBox1.Text = "biz" Then
            TotalDollar = TotalDVI * 15 * 0.7
        End If

        'math for estimated value conversion with user option set to .NAME domain value
        If ComboBox1.Text = "name" Then
            TotalDollar = TotalDVI * 15 * 0.5
        End If

        'math for estimated value conversion with user option set to .MOBI domain value
        If ComboBox1.Text = "mobi" Then
            TotalDollar = TotalDVI * 15 * 0.9
        End If

        'response text display for estimated value conversion
        lblValue.Text = "." & ComboBox1.Text & " Estimated Value $" & TotalDollar

        ' The results also go into txtDVI and txtValue, besides the two labels above.
        txtDVI.Text = TotalDVI
        txtValue.Text = TotalDollar
    End Sub

    ''' <summary>
    ''' Shows Panel19 alone and hides every entry panel and the floating box.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        TableLayoutPanel1.Visible = False
        GroupBox1.Visible = False
        TableLayoutPanel2.Visible = False
        Panel8.Visible = False
        Panel19.Visible = True
        Panel17.Visible = False
        txtFloating.Visible = False
    End Sub

    ''' <summary>
    ''' Same layout as ToolStripButton1_Click: TableLayoutPanel1 and Panel19 are shown.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        TableLayoutPanel1.Visible = True
        GroupBox1.Visible = False
        TableLayoutPanel2.Visible = False
        Panel8.Visible = False
        Panel19.Visible = True
        Panel17.Visible = False
        txtFloating.Visible = False
    End Sub

    Private Sub DomainUpDown1_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' On a mouse click WinForms raises Click before MouseClick. The four text fields therefore
    ''' hide the box here and show it again in their MouseClick handlers. ComboBox1 has no
    ''' MouseClick handler, so clicking it leaves the box hidden.
    ''' </summary>
    Private Sub txtNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumber.Click, txtName.Click, txtUrl.Click, txtComments.Click, ComboBox1.Click
        txtFloating.Visible = False
    End Sub

    ''' <summary>
    ''' Tag is set before Text on purpose. Setting Text raises txtFloating_TextChanged, which writes
    ''' to the field named by Tag. If Tag still named the previous field, that field would receive
    ''' this field's text.
    ''' </summary>
    Private Sub txtNumber_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtNumber.MouseClick
        txtFloating.Tag = "txtNumber"
        txtFloating.Text = txtNumber.Text
        txtFloating.Visible = True
        txtFloating.Focus()
        txtFloating.Left = txtNumber.Left + 39
        txtFloating.Width = txtNumber.Width
        txtFloating.Height = txtNumber.Height
        ' The box's coordinates are measured in a different container from the field's, so the
        ' fixed offsets and TableLayoutPanel1.Top place it over txtNumber.
        txtFloating.Top = txtNumber.Top + 44 + TableLayoutPanel1.Top - 3

    End Sub

    ''' <summary>
    ''' Lays the floating box over txtName, txtUrl or txtComments as txtNumber_MouseClick does for
    ''' txtNumber. txtUrl sits inside Panel18, so Panel18's place is added to its own.
    ''' </summary>
    Private Sub txtName_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtName.MouseClick, txtUrl.MouseClick, txtComments.MouseClick
        ' The sender is always one of the three text fields listed in Handles. It is converted to
        ' TextBox so its name, text and size can be read.
        Dim field As TextBox = sender
        Dim place As Point = field.Location
        ' Location is relative to the field's parent. Adding Panel18's own place brings txtUrl
        ' into the same coordinates as the fields placed directly in the layout.
        If field.Parent Is Panel18 Then place.Offset(Panel18.Location)
        ' As in txtNumber_MouseClick, the Tag must name this field before Text changes, so the
        ' echo from TextChanged lands on the right field.
        txtFloating.Tag = field.Name
        txtFloating.Text = field.Text
        txtFloating.Visible = True
        txtFloating.Focus()
        txtFloating.Left = place.X + 39
        txtFloating.Width = field.Width
        txtFloating.Height = field.Height
        txtFloating.Top = place.Y + 44 + TableLayoutPanel1.Top - 3
    End Sub

    ''' <summary>
    ''' What is typed in the floating box goes into the field that its Tag names.
    ''' </summary>
    Private Sub txtFloating_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFloating.TextChanged
        ' Find is called with True so it searches inside child containers and reaches txtUrl
        ' within Panel18. Tag stays Nothing until the first field is clicked, so text typed before
        ' then is not copied anywhere.
        If txtFloating.Tag IsNot Nothing Then Me.Controls.Find(txtFloating.Tag, True)(0).Text = txtFloating.Text
    End Sub

    ''' <summary>
    ''' Any change of txtNumber.Text updates the status label. That includes edits through the
    ''' floating box and values put back by btnLoad_Click.
    ''' </summary>
    Private Sub txtNumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumber.TextChanged
        ToolStripStatusLabel1.Text = "Appraisal Number: " & txtNumber.Text
    End Sub

    ''' <summary>
    ''' The caption is sent rather than a fixed letter, so the case set by the Shift keys decides
    ''' what is typed.
    ''' </summary>
    Private Sub btnA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnA.Click
        txtFloating.Focus()
        SendKeys.Send(btnA.Text)
    End Sub

    ''' <summary>
    ''' Flips the case of all 26 letter captions. Each key is flipped on its own by comparing it
    ''' with its capital. Because all keys start in the same case and flip together, they stay in
    ''' one case. The letter handlers send their caption, so the next presses type the new case.
    ''' </summary>
    Private Sub btnShift1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShift1.Click
        If btnA.Text = "A" Then
            btnA.Text = "a"
        Else
            btnA.Text = "A"
        End If

        If btnB.Text = "B" Then
            btnB.Text = "b"
        Else
            btnB.Text = "B"
        End If

        If btnC.Text = "C" Then
            btnC.Text = "c"
        Else
            btnC.Text = "C"
        End If

        If btnD.Text = "D" Then
            btnD.Text = "d"
        Else
            btnD.Text = "D"
        End If

        If btnE.Text = "E" Then
            btnE.Text = "e"
        Else
            btnE.Text = "E"
        End If

        If btnF.Text = "F" Then
            btnF.Text = "f"
        Else
            btnF.Text = "F"
        End If

        If btnG.Text = "G" Then
            btnG.Text = "g"
        Else
            btnG.Text = "G"
        End If

        If btnH.Text = "H" Then
            btnH.Text = "h"
        Else
            btnH.Text = "H"
        End If

        If btnI.Text = "I" Then
            btnI.Text = "i"
        Else
            btnI.Text = "I"
        End If

        If btnJ.Text = "J" Then
            btnJ.Text = "j"
        Else
            btnJ.Text = "J"
        End If

        If btnK.Text = "K" Then
            btnK.Text = "k"
        Else
            btnK.Text = "K"
        End If

        If btnL.Text = "L" Then
            btnL.Text = "l"
        Else
            btnL.Text = "L"
        End If

        If btnM.Text = "M" Then
            btnM.Text = "m"
        Else
            btnM.Text = "M"
        End If

        If btnN.Text = "N" Then
            btnN.Text = "n"
        Else
            btnN.Text = "N"
        End If

        If btnO.Text = "O" Then
            btnO.Text = "o"
        Else
            btnO.Text = "O"
        End If

        If btnP.Text = "P" Then
            btnP.Text = "p"
        Else
            btnP.Text = "P"
        End If

        If btnQ.Text = "Q" Then
            btnQ.Text = "q"
        Else
            btnQ.Text = "Q"
        End If

        If btnR.Text = "R" Then
            btnR.Text = "r"
        Else
            btnR.Text = "R"
        End If

        If btnS.Text = "S" Then
            btnS.Text = "s"
        Else
            btnS.Text = "S"
        End If

        If btnT.Text = "T" Then
            btnT.Text = "t"
        Else
            btnT.Text = "T"
        End If

        If btnU.Text = "U" Then
            btnU.Text = "u"
        Else
            btnU.Text = "U"
        End If

        If btnV.Text = "V" Then
            btnV.Text = "v"
        Else
            btnV.Text = "V"
        End If

        If btnW.Text = "W" Then
            btnW.Text = "w"
        Else
            btnW.Text = "W"
        End If

        If btnX.Text = "X" Then
            btnX.Text = "x"
        Else
            btnX.Text = "X"
        End If

        If btnY.Text = "Y" Then
            btnY.Text = "y"
        Else
            btnY.Text = "Y"
        End If

        If btnZ.Text = "Z" Then
            btnZ.Text = "z"
        Else
            btnZ.Text = "Z"
        End If

    End Sub

    ''' <summary>
    ''' The second Shift key does exactly what btnShift1_Click does, so pressing either one toggles
    ''' the same set of captions.
    ''' </summary>
    Private Sub btnShift2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShift2.Click
        If btnA.Text = "A" Then
            btnA.Text = "a"
        Else
            btnA.Text = "A"
        End If

        If btnB.Text = "B" Then
            btnB.Text = "b"
        Else
            btnB.Text = "B"
        End If

        If btnC.Text = "C" Then
            btnC.Text = "c"
        Else
            btnC.Text = "C"
        End If

        If btnD.Text = "D" Then
            btnD.Text = "d"
        Else
            btnD.Text = "D"
        End If

        If btnE.Text = "E" Then
            btnE.Text = "e"
        Else
            btnE.Text = "E"
        End If

        If btnF.Text = "F" Then
            btnF.Text = "f"
        Else
            btnF.Text = "F"
        End If

        If btnG.Text = "G" Then
            btnG.Text = "g"
        Else
            btnG.Text = "G"
        End If

        If btnH.Text = "H" Then
            btnH.Text = "h"
        Else
            btnH.Text = "H"
        End If

        If btnI.Text = "I" Then
            btnI.Text = "i"
        Else
            btnI.Text = "I"
        End If

        If btnJ.Text = "J" Then
            btnJ.Text = "j"
        Else
            btnJ.Text = "J"
        End If

        If btnK.Text = "K" Then
            btnK.Text = "k"
        Else
            btnK.Text = "K"
        End If

        If btnL.Text = "L" Then
            btnL.Text = "l"
        Else
            btnL.Text = "L"
        End If

        If btnM.Text = "M" Then
            btnM.Text = "m"
        Else
            btnM.Text = "M"
        End If

        If btnN.Text = "N" Then
            btnN.Text = "n"
        Else
            btnN.Text = "N"
        End If

        If btnO.Text = "O" Then
            btnO.Text = "o"
        Else
            btnO.Text = "O"
        End If

        If btnP.Text = "P" Then
            btnP.Text = "p"
        Else
            btnP.Text = "P"
        End If

        If btnQ.Text = "Q" Then
            btnQ.Text = "q"
        Else
            btnQ.Text = "Q"
        End If

        If btnR.Text = "R" Then
            btnR.Text = "r"
        Else
            btnR.Text = "R"
        End If

        If btnS.Text = "S" Then
            btnS.Text = "s"
        Else
            btnS.Text = "S"
        End If

        If btnT.Text = "T" Then
            btnT.Text = "t"
        Else
            btnT.Text = "T"
        End If

        If btnU.Text = "U" Then
            btnU.Text = "u"
        Else
            btnU.Text = "U"
        End If

        If btnV.Text = "V" Then
            btnV.Text = "v"
        Else
            btnV.Text = "V"
        End If

        If btnW.Text = "W" Then
            btnW.Text = "w"
        Else
            btnW.Text = "W"
        End If

        If btnX.Text = "X" Then
            btnX.Text = "x"
        Else
            btnX.Text = "X"
        End If

        If btnY.Text = "Y" Then
            btnY.Text = "y"
        Else
            btnY.Text = "Y"
        End If

        If btnZ.Text = "Z" Then
            btnZ.Text = "z"
        Else
            btnZ.Text = "Z"
        End If

    End Sub

    ''' <summary>
    ''' The top-row digit keys send a fixed digit, not their caption, unlike btn1 and the keypad
    ''' digits. Changing one of these captions would not change what it types.
    ''' </summary>
    Private Sub btn11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11.Click
        txtFloating.Focus()
        SendKeys.Send("1")
    End Sub

    Private Sub btn22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn22.Click
        txtFloating.Focus()
        SendKeys.Send("2")
    End Sub

    Private Sub btn33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn33.Click
        txtFloating.Focus()
        SendKeys.Send("3")
    End Sub

    Private Sub btn44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn44.Click
        txtFloating.Focus()
        SendKeys.Send("4")
    End Sub

    Private Sub btn55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn55.Click
        txtFloating.Focus()
        SendKeys.Send("5")
    End Sub

    Private Sub btn66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn66.Click
        txtFloating.Focus()
        SendKeys.Send("6")
    End Sub

    Private Sub btn77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn77.Click
        txtFloating.Focus()
        SendKeys.Send("7")
    End Sub

    Private Sub btn88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn88.Click
        txtFloating.Focus()
        SendKeys.Send("8")
    End Sub

    Private Sub btn99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn99.Click
        txtFloating.Focus()
        SendKeys.Send("9")
    End Sub

    Private Sub btn00_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn00.Click
        txtFloating.Focus()
        SendKeys.Send("0")
    End Sub

    ''' <summary>
    ''' Sends the caption, so this key follows the case chosen by the Shift keys, as btnA_Click
    ''' does.
    ''' </summary>
    Private Sub btnQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQ.Click
        txtFloating.Focus()
        SendKeys.Send(btnQ.Text)
    End Sub

    Private Sub btnW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnW.Click
        txtFloating.Focus()
        SendKeys.Send(btnW.Text)
    End Sub

    Private Sub btnE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnE.Click
        txtFloating.Focus()
        SendKeys.Send(btnE.Text)
    End Sub

    Private Sub btnR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnR.Click
        txtFloating.Focus()
        SendKeys.Send(btnR.Text)
    End Sub

    Private Sub btnT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnT.Click
        txtFloating.Focus()
        SendKeys.Send(btnT.Text)
    End Sub

    Private Sub btnY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnY.Click
        txtFloating.Focus()
        SendKeys.Send(btnY.Text)
    End Sub

    Private Sub btnU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnU.Click
        txtFloating.Focus()
        SendKeys.Send(btnU.Text)
    End Sub

    Private Sub btnI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnI.Click
        txtFloating.Focus()
        SendKeys.Send(btnI.Text)
    End Sub

    Private Sub btnO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnO.Click
        txtFloating.Focus()
        SendKeys.Send(btnO.Text)
    End Sub

    Private Sub btnP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP.Click
        txtFloating.Focus()
        SendKeys.Send(btnP.Text)
    End Sub

    Private Sub btnS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnS.Click
        txtFloating.Focus()
        SendKeys.Send(btnS.Text)
    End Sub

    Private Sub btnD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD.Click
        txtFloating.Focus()
        SendKeys.Send(btnD.Text)
    End Sub

    Private Sub btnF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF.Click
        txtFloating.Focus()
        SendKeys.Send(btnF.Text)
    End Sub

    Private Sub btnG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnG.Click
        txtFloating.Focus()
        SendKeys.Send(btnG.Text)
    End Sub

    Private Sub btnH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH.Click
        txtFloating.Focus()
        SendKeys.Send(btnH.Text)
    End Sub

    ''' <summary>
    ''' The other letter, punctuation and keypad keys send their caption, as btnA_Click and
    ''' btn1_Click do.
    ''' </summary>
    Private Sub btnKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJ.Click, btnK.Click, btnL.Click, btnZ.Click, btnX.Click, btnC.Click, btnV.Click, btnB.Click, btnN.Click, btnM.Click, btnSemi.Click, btnComma.Click, btnPeriod.Click, btnSlash.Click, btn0.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click, btnDecimal.Click, btnPlus.Click
        ' sender is read late-bound for its Text, so each key listed in Handles types its own
        ' caption through this one handler.
        txtFloating.Focus()
        SendKeys.Send(sender.Text)
    End Sub

    ''' <summary>
    ''' Types a space only once the floating box has focus: a space sent to the Space key itself
    ''' would click it again.
    ''' </summary>
    Private Sub btnSpace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpace.Click
        ' Focus returns True only if the floating box actually received focus. If it is hidden or
        ' cannot take focus, nothing is sent.
        If txtFloating.Focus() Then SendKeys.Send(" ")
    End Sub

    ''' <summary>
    ''' Prints the page that PrintPageHandler draws, on the printer chosen in PrintDialog1.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click, btnPrint2.Click
        ' A new PrintDocument is made on each click, so it has exactly one PrintPage handler.
        ' Reusing the same document would add another handler on every click, and the page would
        ' be drawn once per earlier click.
        PrintDialog1.Document = New PrintDocument
        AddHandler PrintDialog1.Document.PrintPage, AddressOf PrintPageHandler
        ' Cancelling the dialog prints nothing. Print raises PrintPage, which draws the page in
        ' PrintPageHandler.
        If PrintDialog1.ShowDialog() = DialogResult.OK Then PrintDialog1.Document.Print()
    End Sub

    ''' <summary>
    ''' Writes every Step 1 and Step 2 entry and the last Step 3 result to a text file, one
    ''' "name: value" line each, in the order that btnLoad_Click reads them back.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click, btnSave2.Click
        ' Cancelling the dialog writes nothing and leaves any existing file as it is.
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' First takes the one checked industry button in Panel2. Its caption is what gets saved,
        ' and btnLoad_Click matches buttons by that same caption.
        Dim industry As RadioButton = Panel2.Controls.OfType(Of RadioButton)().First(Function(opt) opt.Checked)
        ' WriteAllLines replaces the whole file. The first twelve lines are read back by position.
        ' The DVI and value lines are written for the reader only, since Step 3 computes them
        ' again from the entries.
        IO.File.WriteAllLines(SaveFileDialog1.FileName, New String() { _
            "Appraisal Number: " & txtNumber.Text, _
            "Appraiser's Name: " & txtName.Text, _
            "Domain Name: " & txtUrl.Text, _
            "Extension: " & ComboBox1.Text, _
            "Comments: " & txtComments.Text, _
            "Industry: " & industry.Text, _
            "Spelling: " & NumericSpelling.Value, _
            "Applicability: " & NumericApplicability.Value, _
            "Word Count: " & NumericWordCount.Value, _
            "Population: " & NumericPopulation.Value, _
            "Abbreviations: " & RadioAbbreviations.Checked, _
            "Hyphenations: " & RadioHyphenations.Checked, _
            "Domain DVI Value: " & TotalDVI, _
            "Domain Estimated Value: $" & TotalDollar})
    End Sub

    ''' <summary>
    ''' Puts back every entry of a file that btnSave_Click wrote, so that Step 3 gives the saved DVI
    ''' and value again.
    ''' </summary>
    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Each line is cut after its first ": " and the label is dropped. A comment that itself
        ' holds ": " therefore keeps its full text. Entries are then taken by their position in
        ' the file, not by label.
        Dim values() As String = IO.File.ReadAllLines(OpenFileDialog1.FileName).Select(Function(line) line.Substring(line.IndexOf(": ") + 2)).ToArray()
        txtNumber.Text = values(0)
        txtName.Text = values(1)
        txtUrl.Text = values(2)
        ComboBox1.Text = values(3)
        txtComments.Text = values(4)
        ' Every industry button is set. The one whose caption equals the saved text becomes
        ' checked, and all the others are cleared.
        For Each opt As RadioButton In Panel2.Controls
            opt.Checked = (opt.Text = values(5))
        Next
        ' The saved numbers are strings, which are converted to Decimal as they are assigned to
        ' each up-down box's Value.
        NumericSpelling.Value = values(6)
        NumericApplicability.Value = values(7)
        NumericWordCount.Value = values(8)
        NumericPopulation.Value = values(9)
        ' The saved "True" or "False" becomes a Boolean. The partner button is set as well,
        ' because clearing a radio button does not check another one.
        RadioAbbreviations.Checked = values(10)
        RadioButton13.Checked = Not RadioAbbreviations.Checked
        RadioHyphenations.Checked = values(11)
        RadioButton1.Checked = Not RadioHyphenations.Checked
    End Sub

    ''' <summary>
    ''' Puts the full domain, its DVI and its estimated value on the clipboard, worded as on the
    ''' printout.
    ''' </summary>
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click, btnExport2.Click
        ' Uses the same wording as the title and last two lines of the printout. The DVI and value
        ' are from the last Step 3 run.
        Clipboard.SetText("Domain Value Index (DVI) for: www." & txtUrl.Text & "." & ComboBox1.Text & vbCrLf & "Domain DVI Value: " & TotalDVI & vbCrLf & "Domain Estimated Value: $" & TotalDollar)
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Closes this form.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each question mark explains the entry or action beside it.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click, PictureBox2.Click, PictureBox3.Click, PictureBox4.Click, PictureBox5.Click, PictureBox6.Click, PictureBox7.Click, PictureBox8.Click, PictureBox9.Click
        ' Chooses the help text by the clicked box's Name. The formulas quoted in these messages
        ' repeat the numbers used in ToolStripButton3_Click, so a change to the scoring must be
        ' made in both places.
        Select Case sender.Name
            Case "PictureBox1"
                MsgBox("Spelling: rate from 0 to 100 how easily the domain name is spelled. The Spelling Score is twice that rating, so 50 gives 100 points.")
            Case "PictureBox2"
                MsgBox("Applicability: rate from 0 to 100 how well the domain name fits its industry. The Applicability Score is twice that rating, so 50 gives 100 points.")
            Case "PictureBox3"
                MsgBox("Word Count: the number of words in the domain name. Each word costs 20 points from 200, so three words score 140 and ten words score 0.")
            Case "PictureBox4"
                MsgBox("Population: rate from 0 to 100 how many people would look for the domain name. The Population Score is twice that rating, so 50 gives 100 points.")
            Case "PictureBox5"
                MsgBox("DVI (Domain Value Index): the sum of the eight scores of Step 3: character count, word count, industry, applicability, population, spelling, abbreviation and hyphenation.")
            Case "PictureBox6"
                MsgBox("Estimated Value: the DVI times $15 for a .com domain. The other extensions get part of that rate: .net and .mobi 90%, .org 80%, .biz 70%, .info 60% and .name 50%.")
            Case "PictureBox7"
                MsgBox("Save Results: writes every entry of Steps 1 and 2 and the calculated DVI and value to a text file, which Load puts back.")
            Case "PictureBox8"
                MsgBox("Print Results: prints the domain, every entry and the calculated DVI and value on the printer that you choose.")
            Case "PictureBox9"
                MsgBox("Export to Clipboard: copies the domain, its DVI and its estimated value to the clipboard, to paste into an auction listing.")
        End Select
    End Sub

End Class
