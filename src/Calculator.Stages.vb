Option Strict Off
Option Explicit On

Imports System.Math
Imports System.io
Imports ZedGraph

Partial Friend Module Calculator

    ''' <summary>
    ''' Rebuilds the input area of MainForm for one method: hide everything, zero the four inputs,
    ''' then turn on only the captions, fields, buttons and help text the chosen stage needs. Stages
    ''' 1 to 7 each have a layout. Any other value falls through the Select, which leaves every
    ''' optional control hidden, the inputs at "0" and DataStatementLabel visible with whatever text
    ''' it had before.
    ''' </summary>
    Public Sub ShowStage(ByVal stage As Byte)
        ' All four instruction parts start from the same resource string that is used below to
        ' clear Lbinstru1 and Lbpedcap, so a case that fills only two or three parts still
        ' concatenates cleanly.
        Dim line1 As String = ResourceStrings.cpn(133184044)
        Dim line2 As String = ResourceStrings.cpn(133184044)
        Dim line3 As String = ResourceStrings.cpn(133184044)
        Dim line4 As String = ResourceStrings.cpn(133184044)
        ' Must run before any case turns controls on, because the cases only set Visible = True;
        ' without it, buttons and labels from the previously shown stage would stay on screen.
        Call HideMainControls()

        With MainForm.DefInstance
            ' Cleared here so stages 6 and 7, which never set Lbinstru1, don't keep the
            ' instructions of the previous stage.
            .GetLbinstru1().Text = ResourceStrings.cpn(133184044)

            ' The unit and equation panels, the plot and option panels and GroupBox01 are hidden
            ' for every stage; ShowStartPanel is what makes GroupBox01 visible again.
            .panel_units.Visible = False
            .panel_equations.Visible = False

            .GetPanelTwo().Visible = False
            .GetPlotPanel().Visible = False
            ' Made visible before the Select, so it shows even for a stage number with no case;
            ' each case then sets its text.
            .GetDataStatementLabel().Visible = True
            .GetGroupBox01().Visible = False
            .GetOptionPanel().Visible = False
            ' Lbpedcap starts disabled, hidden and cleared on every call; only stages 5, 6 and 7
            ' enable and show it again.
            .GetLbpedcap().Enabled = False
            .GetLbpedcap().Visible = False
            .GetLbpedcap().Text = ResourceStrings.cpn(133184044)

            ' CStr(0) writes "0", so each input starts as a parseable number rather than blank,
            ' including boxes that stay hidden for this stage.
            .GetInputBox12().Text = CStr(0)
            .GetInputBox11().Text = CStr(0)
            .GetTextBox02().Text = CStr(0)
            .GetTextBox01().Text = CStr(0)

            ' Each case sets captions before calling ResetLabels, and cases 6 and 7 skip that call
            ' and put their help text in Lbpedcap instead of Lbinstru1.
            Select Case stage

                ' Widest layout: all seven action buttons, 03 through 09, the full label set, and
                ' InputBox11 and InputBox12. Y2Caption, Y2Value, TextBox01 and TextBox02 stay
                ' hidden.
                Case 1
                    .GetDataStatementLabel().Text = ResourceStrings.cpn(133236002)
                    .GetActionButton09().Visible = True
                    .GetActionButton09().Text = ResourceStrings.cpn(133202127)
                    .GetActionButton08().Text = ResourceStrings.cpn(133205852)
                    .GetActionButton07().Text = ResourceStrings.cpn(133173306)
                    .GetActionButton06().Text = ResourceStrings.cpn(133205863)
                    .GetActionButton05().Text = ResourceStrings.cpn(133205912)
                    .GetActionButton04().Text = ResourceStrings.cpn(133205946)
                    .GetActionButton03().Text = ResourceStrings.cpn(133236040)
                    .GetActionButton08().Visible = True
                    .GetActionButton07().Visible = True
                    .GetActionButton06().Visible = True
                    .GetActionButton05().Visible = True
                    .GetActionButton04().Visible = True
                    .GetActionButton03().Visible = True
                    .GetLabel27().Visible = True
                    .GetInitialYValue().Visible = True
                    .GetLabel292().Visible = True
                    .GetLabel35().Visible = True
                    .GetLabel34().Visible = True
                    .GetLabel33().Visible = True
                    .GetLabel322().Visible = True
                    .GetLabel312().Visible = True
                    .GetLabel30().Visible = True
                    .GetLabel022().Visible = True
                    .GetLabel372().Visible = True
                    .GetLabel362().Visible = True
                    .GetPdeTermLabel().Visible = True
                    .GetLabel08().Visible = True
                    .GetLabel07().Visible = True
                    .GetLabel06().Visible = True
                    .GetLabel11().Visible = True
                    .GetLabel05().Visible = True
                    .GetLabel042().Visible = True
                    .GetLabel032().Visible = True
                    .GetLabel10().Visible = True
                    .GetY1Caption().Visible = True
                    .GetLabel12().Visible = True
                    .GetInputBox12().Visible = True
                    .GetInputBox11().Visible = True
                    .GetY1Caption().Text = ResourceStrings.cpn(133236091)
                    .GetLabel12().Text = ResourceStrings.cpn(133197608)
                    line1 = ResourceStrings.cpn(133236124)
                    line2 = ResourceStrings.cpn(133236184)
                    line3 = ResourceStrings.cpn(133235773)

                    ' The parts are joined with & and no separator, so any spacing or line breaks
                    ' between them must be inside the resource strings themselves.
                    .GetLbinstru1().Text = line1 & line2 & line3
                    Call ResetLabels()

                ' Four-input layout: InputBox11 and InputBox12 plus TextBox01 and TextBox02, with
                ' Y2Caption and Y2Value as extra captions and only the buttons 08 and 09.
                Case 2
                    .GetDataStatementLabel().Text = ResourceStrings.cpn(133249286)
                    .GetY1Caption().Visible = True
                    .GetLabel12().Visible = True
                    .GetY2Caption().Visible = True
                    .GetY2Value().Visible = True
                    .GetY1Caption().Text = ResourceStrings.cpn(133235894)
                    .GetLabel12().Text = ResourceStrings.cpn(133197608)
                    .GetY2Caption().Text = ResourceStrings.cpn(133235929)
                    ' Y2Value is used here as a caption, with its Text set from a resource string,
                    ' and it is cleared to "0" only through the input boxes, not by this method.
                    .GetY2Value().Text = ResourceStrings.cpn(133235904)
                    .GetActionButton09().Visible = True
                    .GetActionButton08().Visible = True
                    .GetActionButton09().Text = ResourceStrings.cpn(133202174)
                    .GetActionButton08().Text = ResourceStrings.cpn(133205843)
                    .GetLabel27().Visible = True
                    .GetInitialYValue().Visible = True

                    .GetInputBox12().Visible = True
                    .GetInputBox11().Visible = True
                    .GetTextBox02().Visible = True
                    .GetTextBox01().Visible = True

                    line1 = ResourceStrings.cpn(133236124)
                    line2 = ResourceStrings.cpn(133236184)
                    line3 = ResourceStrings.cpn(133235943)

                    .GetLbinstru1().Text = line1 & line2 & line3
                    Call ResetLabels()

                ' Same control set as stage 2, with different captions, button texts and
                ' instruction strings.
                Case 3
                    .GetDataStatementLabel().Text = ResourceStrings.cpn(133235520)
                    .GetY1Caption().Visible = True
                    .GetLabel12().Visible = True
                    .GetY2Caption().Visible = True
                    .GetY2Value().Visible = True
                    .GetY1Caption().Text = ResourceStrings.cpn(133235611)
                    .GetLabel12().Text = ResourceStrings.cpn(133235647)
                    .GetY2Caption().Text = ResourceStrings.cpn(133235619)
                    .GetY2Value().Text = ResourceStrings.cpn(133235929)
                    .GetActionButton09().Visible = True
                    .GetActionButton08().Visible = True
                    .GetActionButton09().Text = ResourceStrings.cpn(133202153)
                    .GetActionButton08().Text = ResourceStrings.cpn(133205825)
                    .GetLabel27().Visible = True
                    .GetInitialYValue().Visible = True

                    .GetInputBox12().Visible = True
                    .GetInputBox11().Visible = True
                    .GetTextBox02().Visible = True
                    .GetTextBox01().Visible = True

                    line1 = ResourceStrings.cpn(133235655)
                    line2 = ResourceStrings.cpn(133235209)
                    line3 = ResourceStrings.cpn(133235318)

                    .GetLbinstru1().Text = line1 & line2 & line3
                    Call ResetLabels()

                ' Two-input layout with six action buttons, 04 through 09, and the four extra
                ' labels 292, 35, 34 and 33; the instructions are built from four parts.
                Case 4
                    .GetDataStatementLabel().Text = ResourceStrings.cpn(133213776)
                    .GetY1Caption().Visible = True
                    .GetLabel12().Visible = True
                    .GetY1Caption().Text = ResourceStrings.cpn(133235423)
                    .GetLabel12().Text = ResourceStrings.cpn(133235448)
                    .GetActionButton09().Visible = True
                    .GetActionButton08().Visible = True
                    .GetActionButton07().Visible = True
                    .GetActionButton06().Visible = True
                    .GetActionButton05().Visible = True
                    .GetActionButton04().Visible = True
                    .GetActionButton09().Text = ResourceStrings.cpn(133205772)
                    .GetActionButton08().Text = ResourceStrings.cpn(133177310)
                    .GetActionButton07().Text = ResourceStrings.cpn(133205863)
                    .GetActionButton06().Text = ResourceStrings.cpn(133173306)
                    .GetActionButton05().Text = ResourceStrings.cpn(133205899)
                    .GetActionButton04().Text = ResourceStrings.cpn(133205932)
                    .GetLabel27().Visible = True
                    .GetInitialYValue().Visible = True
                    .GetLabel292().Visible = True
                    .GetLabel35().Visible = True
                    .GetLabel34().Visible = True
                    .GetLabel33().Visible = True

                    .GetInputBox12().Visible = True
                    .GetInputBox11().Visible = True

                    line1 = ResourceStrings.cpn(133234959)
                    line2 = ResourceStrings.cpn(133235047)
                    line3 = ResourceStrings.cpn(133235192)
                    line4 = ResourceStrings.cpn(133234755)

                    .GetLbinstru1().Text = line1 & line2 & line3 & line4
                    Call ResetLabels()

                ' Two inputs with buttons 08 and 09. Label27 is shown here without InitialYValue,
                ' and this is the only stage that fills both Lbinstru1 and Lbpedcap.
                Case 5
                    .GetDataStatementLabel().Text = ResourceStrings.cpn(133249133)
                    .GetY1Caption().Visible = True
                    .GetLabel12().Visible = True
                    .GetY1Caption().Text = ResourceStrings.cpn(133234886)
                    .GetLabel12().Text = ResourceStrings.cpn(133234927)
                    .GetActionButton09().Visible = True
                    .GetActionButton08().Visible = True
                    .GetActionButton09().Text = ResourceStrings.cpn(133205811)
                    .GetActionButton08().Text = ResourceStrings.cpn(133177452)
                    .GetLabel27().Visible = True

                    .GetInputBox12().Visible = True
                    .GetInputBox11().Visible = True

                    .GetLbpedcap().Enabled = True
                    .GetLbpedcap().Visible = True

                    line1 = ResourceStrings.cpn(133238528)
                    line2 = ResourceStrings.cpn(133238624)
                    line3 = ResourceStrings.cpn(133238738)
                    line4 = ResourceStrings.cpn(133238314)

                    .GetLbinstru1().Text = line1 & line2 & line3 & line4
                    ' Set after Lbinstru1, and not cleared by ResetLabels in any of the code shown
                    ' here, so both help texts stay visible together.
                    .GetLbpedcap().Text = ResourceStrings.cpn(133238386)
                    Call ResetLabels()

                ' Three inputs, InputBox11, InputBox12 and TextBox02, with no action buttons.
                ' Y2Caption is shown without Y2Value. Help goes only to Lbpedcap, and ResetLabels
                ' is not called for this stage.
                Case 6
                    .GetDataStatementLabel().Text = ResourceStrings.cpn(133236352)
                    .GetY1Caption().Visible = True
                    .GetLabel12().Visible = True
                    .GetY2Caption().Visible = True
                    .GetY1Caption().Text = ResourceStrings.cpn(133197608)
                    .GetLabel12().Text = ResourceStrings.cpn(133238470)
                    .GetY2Caption().Text = ResourceStrings.cpn(133238511)

                    .GetInputBox12().Visible = True
                    .GetInputBox11().Visible = True
                    .GetTextBox02().Visible = True
                    .GetLbpedcap().Enabled = True
                    .GetLbpedcap().Visible = True

                    line1 = ResourceStrings.cpn(133238022)
                    line2 = ResourceStrings.cpn(133238136)
                    .GetLbpedcap().Text = line1 & line2

                ' Same controls as stage 6. Two of its caption resources appear in other slots:
                ' the one stage 6 puts in Label12's neighbour Y2Caption goes to Label12 here, and
                ' the one stage 6 puts in Y1Caption goes to Y2Caption.
                Case 7
                    .GetDataStatementLabel().Text = ResourceStrings.cpn(133238238)
                    .GetY1Caption().Visible = True
                    .GetLabel12().Visible = True
                    .GetY2Caption().Visible = True
                    .GetY1Caption().Text = ResourceStrings.cpn(133238262)
                    .GetLabel12().Text = ResourceStrings.cpn(133238511)
                    .GetY2Caption().Text = ResourceStrings.cpn(133197608)

                    .GetInputBox12().Visible = True
                    .GetInputBox11().Visible = True
                    .GetTextBox02().Visible = True
                    .GetLbpedcap().Enabled = True
                    .GetLbpedcap().Visible = True

                    line1 = ResourceStrings.cpn(133237789)
                    line2 = ResourceStrings.cpn(133237851)
                    .GetLbpedcap().Text = line1 & line2

            End Select


        End With


    End Sub

    ''' <summary>
    ''' Hides the fourteen answer labels on frmsolutions in one pass. lab_ans_1 is reached as a
    ''' field while the rest go through getter methods, so a newly added answer label has to be
    ''' added here by hand.
    ''' </summary>
    Public Sub HideSolutionControls()
        With frmsolutions.DefInstance
            .lab_ans_1.Visible = False
            .GetAnswer2Label().Visible = False
            .GetAnswer3Label().Visible = False
            .GetAnswer4Label().Visible = False

            .GetAnswer5Label().Visible = False
            .GetAnswer6Label().Visible = False
            .GetAnswer7Label().Visible = False
            .GetAnswerPrs7Label().Visible = False
            .GetAnswerPrs8Label().Visible = False
            .GetAnswerPrs9Label().Visible = False
            .GetAnswerPrs10Label().Visible = False
            .GetAnswerPrs11Label().Visible = False
            .GetAnswerPrs12Label().Visible = False
            .GetAnswerPrs13Label().Visible = False
        End With
    End Sub

    ''' <summary>
    ''' Covers every MainForm control that a ShowStage case can make visible, except Lbpedcap, which
    ''' ShowStage resets itself. A control added to a ShowStage case must also be hidden here, or it
    ''' will leak into later stages.
    ''' </summary>
    Public Sub HideMainControls()
        With MainForm.DefInstance
            .GetActionButton09().Visible = False
            .GetActionButton08().Visible = False


            .GetActionButton07().Visible = False
            .GetActionButton06().Visible = False

            .GetActionButton05().Visible = False
            .GetActionButton04().Visible = False

            .GetActionButton03().Visible = False

            .GetY1Caption().Visible = False
            .GetLabel12().Visible = False

            .GetY2Caption().Visible = False
            .GetY2Value().Visible = False

            .GetLabel27().Visible = False
            .GetInitialYValue().Visible = False

            .GetLabel292().Visible = False
            .GetLabel35().Visible = False
            .GetLabel34().Visible = False
            .GetLabel33().Visible = False

            .GetLabel322().Visible = False
            .GetLabel312().Visible = False
            .GetLabel30().Visible = False
            .GetLabel022().Visible = False

            .GetLabel372().Visible = False
            .GetLabel362().Visible = False
            .GetPdeTermLabel().Visible = False

            .GetLabel08().Visible = False
            .GetLabel07().Visible = False

            .GetLabel06().Visible = False
            .GetLabel11().Visible = False

            .GetLabel05().Visible = False
            .GetLabel042().Visible = False

            .GetLabel032().Visible = False
            .GetLabel10().Visible = False

            ' The input boxes are hidden but their text is left unchanged; ShowStage resets them
            ' to "0" separately.
            .GetInputBox12().Visible = False
            .GetInputBox11().Visible = False
            .GetTextBox02().Visible = False
            .GetTextBox01().Visible = False
        End With
    End Sub

    ''' <summary>
    ''' Returns MainForm to its starting view. It hides OutputPanel, which ShowStage never touches,
    ''' and DataStatementLabel, which ShowStage always shows. It then makes GroupBox01 visible,
    ''' which ShowStage always hides.
    ''' </summary>
    Public Sub ShowStartPanel()
        With MainForm.DefInstance
            .GetOutputPanel().Visible = False
            .panel_units.Visible = False
            .panel_equations.Visible = False
            .GetPanelTwo().Visible = False
            .GetPlotPanel().Visible = False
            .GetDataStatementLabel().Visible = False

            .GetOptionPanel().Visible = False
            .GetGroupBox01().Visible = True

            ' Unqualified inside the With block, so it calls the module-level ShowControls rather
            ' than a member of MainForm; With only applies to expressions that start with a dot.
            Call ShowControls()
        End With
    End Sub

End Module
