Partial Friend Module Calculator

    ''' <summary>
    ''' Rebuilds the lesson display for the topic string e on the form's default instance. It clears
    ''' four labels, then picks the Select case whose ResourceStrings.cpn key yields a string equal
    ''' to e. That case sets the Label6 heading and the captions of the first n radio buttons, or
    ''' fills the selection box for three topics. Last, it derives the text of GetLabelEleven, or
    ''' shows GetLabTimetemp, and copies the heading to Label5 when checkBox1 is ticked. A topic
    ''' that matches no case keeps empty labels apart from that final step.
    ''' </summary>
    Public Sub ApplyChoice(ByVal e As String)
        ' The And operator does not short-circuit, so all three cpn lookups run on every call.
        ' None of these three keys appears among the Case keys below. Unless cpn returns the same
        ' string for one of the Case keys, these three topics skip the Select entirely and only
        ' get the label clearing and the final If.
        If e <> ResourceStrings.cpn(133250513) And e <> ResourceStrings.cpn(133250739) And e <> ResourceStrings.cpn(133250649) Then
            ' The Select below only ever sets radio buttons to Visible = True and never hides one.
            ' A button that a topic does not use keeps whatever visibility it had before, unless
            ' these two calls, which run before the Select, change it.
            ShowUnitControls()
            HideRadioButtons()
        End If

        ' Every member reference inside the With block goes to the single DefInstance form.
        ' Another MainForm instance, if one were created, would not be touched by this method.
        With WindowsApplication4.MainForm.DefInstance
            ' The checkbox is shown for every topic. Only the three selection-box cases hide it
            ' again and clear its tick, and that ordering is what keeps the final copy to Label5
            ' from running for them.
            .checkBox1.Visible = True

            ' All four labels are blanked before the Select so no text from the previous topic
            ' survives. Cases that never assign Label6 leave it empty until the If after the
            ' Select.
            .Label5.Text = ""
            .Label6.Text = ""
            .label3.Text = ""
            .Label4.Text = ""
            ' Cases are tested in order, calling cpn once per Case until one matches, so a topic
            ' near the end of the list costs a lookup for every earlier key. If two keys returned
            ' the same string, only the earlier case would ever run.
            Select Case e
                ' This topic offers eleven choices, radioButton1 to radioButton11. Each button's
                ' visibility is set first, then its caption, with the caption keys in the same
                ' button order.
                Case ResourceStrings.cpn(133210579)
                    .Label6.Text = ResourceStrings.cpn(133250076)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton9.Visible = True
                    .radioButton10.Visible = True
                    .radioButton11.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217686)
                    .radioButton2.Text = ResourceStrings.cpn(133217209)
                    .radioButton3.Text = ResourceStrings.cpn(133216554)
                    .radioButton4.Text = ResourceStrings.cpn(133203733)
                    .radioButton5.Text = ResourceStrings.cpn(133203684)
                    .radioButton6.Text = ResourceStrings.cpn(133202981)
                    .radioButton7.Text = ResourceStrings.cpn(133202775)
                    .radioButton8.Text = ResourceStrings.cpn(133202495)
                    .radioButton9.Text = ResourceStrings.cpn(133202683)
                    .radioButton10.Text = ResourceStrings.cpn(133202672)
                    .radioButton11.Text = ResourceStrings.cpn(133202501)
                ' This topic offers ten choices. radioButton11 and above are not touched here, so
                ' they keep the state they had before the Select.
                Case ResourceStrings.cpn(133204163)
                    .Label6.Text = ResourceStrings.cpn(133250067)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton9.Visible = True
                    .radioButton10.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217677)
                    .radioButton2.Text = ResourceStrings.cpn(133217154)
                    .radioButton3.Text = ResourceStrings.cpn(133216521)
                    .radioButton4.Text = ResourceStrings.cpn(133216498)
                    .radioButton5.Text = ResourceStrings.cpn(133203674)
                    .radioButton6.Text = ResourceStrings.cpn(133203443)
                    .radioButton7.Text = ResourceStrings.cpn(133203168)
                    .radioButton8.Text = ResourceStrings.cpn(133202908)
                    .radioButton9.Text = ResourceStrings.cpn(133202552)
                    .radioButton10.Text = ResourceStrings.cpn(133202663)
                ' This topic offers thirteen choices, radioButton1 through radioButton13.
                Case ResourceStrings.cpn(133250627)
                    .Label6.Text = ResourceStrings.cpn(133250052)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton9.Visible = True
                    .radioButton10.Visible = True
                    .radioButton11.Visible = True
                    .radioButton12.Visible = True
                    .radioButton13.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217665)
                    .radioButton2.Text = ResourceStrings.cpn(133217196)
                    .radioButton3.Text = ResourceStrings.cpn(133216566)
                    .radioButton4.Text = ResourceStrings.cpn(133216489)
                    .radioButton5.Text = ResourceStrings.cpn(133203652)
                    .radioButton6.Text = ResourceStrings.cpn(133202972)
                    .radioButton7.Text = ResourceStrings.cpn(133202709)
                    .radioButton8.Text = ResourceStrings.cpn(133202892)
                    .radioButton9.Text = ResourceStrings.cpn(133202532)
                    .radioButton10.Text = ResourceStrings.cpn(133202199)
                    .radioButton11.Text = ResourceStrings.cpn(133202247)
                    .radioButton12.Text = ResourceStrings.cpn(133202358)
                    .radioButton13.Text = ResourceStrings.cpn(133202402)
                ' This topic offers nine choices. Its heading key, 133174012, falls outside the
                ' 1332xxxxx range that the other headings use.
                Case ResourceStrings.cpn(133250676)
                    .Label6.Text = ResourceStrings.cpn(133174012)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton9.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217714)
                    .radioButton2.Text = ResourceStrings.cpn(133217186)
                    .radioButton3.Text = ResourceStrings.cpn(133216607)
                    .radioButton4.Text = ResourceStrings.cpn(133203743)
                    .radioButton5.Text = ResourceStrings.cpn(133203704)
                    .radioButton6.Text = ResourceStrings.cpn(133202965)
                    .radioButton7.Text = ResourceStrings.cpn(133202698)
                    .radioButton8.Text = ResourceStrings.cpn(133202882)
                    .radioButton9.Text = ResourceStrings.cpn(133202584)
                ' This topic offers fifteen choices, radioButton1 through radioButton15.
                Case ResourceStrings.cpn(133250664)
                    .Label6.Text = ResourceStrings.cpn(133250108)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton9.Visible = True
                    .radioButton10.Visible = True
                    .radioButton11.Visible = True
                    .radioButton12.Visible = True
                    .radioButton13.Visible = True
                    .radioButton14.Visible = True
                    .radioButton15.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217705)
                    .radioButton2.Text = ResourceStrings.cpn(133217243)
                    .radioButton3.Text = ResourceStrings.cpn(133216592)
                    .radioButton4.Text = ResourceStrings.cpn(133203720)
                    .radioButton5.Text = ResourceStrings.cpn(133203697)
                    .radioButton6.Text = ResourceStrings.cpn(133202952)
                    .radioButton7.Text = ResourceStrings.cpn(133202688)
                    .radioButton8.Text = ResourceStrings.cpn(133202936)
                    .radioButton9.Text = ResourceStrings.cpn(133202569)
                    .radioButton10.Text = ResourceStrings.cpn(133202189)
                    .radioButton11.Text = ResourceStrings.cpn(133202288)
                    .radioButton12.Text = ResourceStrings.cpn(133202338)
                    .radioButton13.Text = ResourceStrings.cpn(133201944)
                    .radioButton14.Text = ResourceStrings.cpn(133201967)
                    .radioButton15.Text = ResourceStrings.cpn(133201988)
                ' This topic offers ten choices, the same count as the case at the second Case,
                ' but with different caption keys.
                Case ResourceStrings.cpn(133204051)
                    .Label6.Text = ResourceStrings.cpn(133250100)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton9.Visible = True
                    .radioButton10.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217752)
                    .radioButton2.Text = ResourceStrings.cpn(133217232)
                    .radioButton3.Text = ResourceStrings.cpn(133216638)
                    .radioButton4.Text = ResourceStrings.cpn(133203767)
                    .radioButton5.Text = ResourceStrings.cpn(133203227)
                    .radioButton6.Text = ResourceStrings.cpn(133202992)
                    .radioButton7.Text = ResourceStrings.cpn(133202741)
                    .radioButton8.Text = ResourceStrings.cpn(133202929)
                    .radioButton9.Text = ResourceStrings.cpn(133202620)
                    .radioButton10.Text = ResourceStrings.cpn(133202232)
                ' This topic offers sixteen choices, radioButton1 through radioButton16.
                Case ResourceStrings.cpn(133250717)
                    .Label6.Text = ResourceStrings.cpn(133250093)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton9.Visible = True
                    .radioButton10.Visible = True
                    .radioButton11.Visible = True
                    .radioButton12.Visible = True
                    .radioButton13.Visible = True
                    .radioButton14.Visible = True
                    .radioButton15.Visible = True
                    .radioButton16.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217740)
                    .radioButton2.Text = ResourceStrings.cpn(133217223)
                    .radioButton3.Text = ResourceStrings.cpn(133216626)
                    .radioButton4.Text = ResourceStrings.cpn(133203755)
                    .radioButton5.Text = ResourceStrings.cpn(133203216)
                    .radioButton6.Text = ResourceStrings.cpn(133203032)
                    .radioButton7.Text = ResourceStrings.cpn(133202729)
                    .radioButton8.Text = ResourceStrings.cpn(133202913)
                    .radioButton9.Text = ResourceStrings.cpn(133202605)
                    .radioButton10.Text = ResourceStrings.cpn(133202225)
                    .radioButton11.Text = ResourceStrings.cpn(133202281)
                    .radioButton12.Text = ResourceStrings.cpn(133202387)
                    .radioButton13.Text = ResourceStrings.cpn(133201924)
                    .radioButton14.Text = ResourceStrings.cpn(133202013)
                    .radioButton15.Text = ResourceStrings.cpn(133202043)
                    .radioButton16.Text = ResourceStrings.cpn(133202076)
                ' This topic offers twenty-one choices, the most of any topic, so it is the only
                ' case that reaches radioButton17 to radioButton21. The same caption key,
                ' 133202270, is used for both radioButton10 and radioButton16.
                Case ResourceStrings.cpn(133250705)
                    .Label6.Text = ResourceStrings.cpn(133250083)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton9.Visible = True
                    .radioButton10.Visible = True
                    .radioButton11.Visible = True
                    .radioButton12.Visible = True
                    .radioButton13.Visible = True
                    .radioButton14.Visible = True
                    .radioButton15.Visible = True
                    .radioButton16.Visible = True
                    .radioButton17.Visible = True
                    .radioButton18.Visible = True
                    .radioButton19.Visible = True
                    .radioButton20.Visible = True
                    .radioButton21.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217791)
                    .radioButton2.Text = ResourceStrings.cpn(133217272)
                    .radioButton3.Text = ResourceStrings.cpn(133216615)
                    .radioButton4.Text = ResourceStrings.cpn(133203805)
                    .radioButton5.Text = ResourceStrings.cpn(133203203)
                    .radioButton6.Text = ResourceStrings.cpn(133203020)
                    .radioButton7.Text = ResourceStrings.cpn(133202762)
                    .radioButton8.Text = ResourceStrings.cpn(133202444)
                    .radioButton9.Text = ResourceStrings.cpn(133202645)
                    .radioButton10.Text = ResourceStrings.cpn(133202270)
                    .radioButton11.Text = ResourceStrings.cpn(133202328)
                    .radioButton12.Text = ResourceStrings.cpn(133202375)
                    .radioButton13.Text = ResourceStrings.cpn(133201977)
                    .radioButton14.Text = ResourceStrings.cpn(133202001)
                    .radioButton15.Text = ResourceStrings.cpn(133202022)
                    .radioButton16.Text = ResourceStrings.cpn(133202270)
                    .radioButton17.Text = ResourceStrings.cpn(133202061)
                    .radioButton18.Text = ResourceStrings.cpn(133202050)
                    .radioButton19.Text = ResourceStrings.cpn(133250135)
                    .radioButton20.Text = ResourceStrings.cpn(133202092)
                    .radioButton21.Text = ResourceStrings.cpn(133202143)
                ' This topic offers six choices. For example, after the twenty-one-button topic,
                ' buttons 7 to 21 rely on the calls before the Select to change their visibility,
                ' because nothing in this case touches them.
                Case ResourceStrings.cpn(133250688)
                    .Label6.Text = ResourceStrings.cpn(133250122)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217774)
                    .radioButton2.Text = ResourceStrings.cpn(133217258)
                    .radioButton3.Text = ResourceStrings.cpn(133216662)
                    .radioButton4.Text = ResourceStrings.cpn(133203788)
                    .radioButton5.Text = ResourceStrings.cpn(133203250)
                    .radioButton6.Text = ResourceStrings.cpn(133203070)
                ' This topic offers twelve choices. The caption for radioButton7 comes from key
                ' 133250166, outside the 1332027xx range that the neighbouring seventh captions
                ' use.
                Case ResourceStrings.cpn(133204186)
                    .Label6.Text = ResourceStrings.cpn(133250112)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton9.Visible = True
                    .radioButton10.Visible = True
                    .radioButton11.Visible = True
                    .radioButton12.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217765)
                    .radioButton2.Text = ResourceStrings.cpn(133217249)
                    .radioButton3.Text = ResourceStrings.cpn(133216651)
                    .radioButton4.Text = ResourceStrings.cpn(133203779)
                    .radioButton5.Text = ResourceStrings.cpn(133203241)
                    .radioButton6.Text = ResourceStrings.cpn(133203059)
                    .radioButton7.Text = ResourceStrings.cpn(133250166)
                    .radioButton8.Text = ResourceStrings.cpn(133202482)
                    .radioButton9.Text = ResourceStrings.cpn(133202628)
                    .radioButton10.Text = ResourceStrings.cpn(133202258)
                    .radioButton11.Text = ResourceStrings.cpn(133202309)
                    .radioButton12.Text = ResourceStrings.cpn(133202424)
                ' This topic offers six choices, radioButton1 through radioButton6.
                Case ResourceStrings.cpn(133250776)
                    .Label6.Text = ResourceStrings.cpn(133250144)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217304)
                    .radioButton2.Text = ResourceStrings.cpn(133216788)
                    .radioButton3.Text = ResourceStrings.cpn(133216702)
                    .radioButton4.Text = ResourceStrings.cpn(133203825)
                    .radioButton5.Text = ResourceStrings.cpn(133203292)
                    .radioButton6.Text = ResourceStrings.cpn(133203101)
                ' This topic offers five choices, radioButton1 through radioButton5.
                Case ResourceStrings.cpn(133250761)
                    .Label6.Text = ResourceStrings.cpn(133250196)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217291)
                    .radioButton2.Text = ResourceStrings.cpn(133216775)
                    .radioButton3.Text = ResourceStrings.cpn(133216689)
                    .radioButton4.Text = ResourceStrings.cpn(133203808)
                    .radioButton5.Text = ResourceStrings.cpn(133203277)
                ' This topic offers seven choices. Its caption keys for buttons 1, 2, 5, 6 and 7
                ' reappear in a later case that shows the same number of buttons.
                Case ResourceStrings.cpn(133250387)
                    .Label6.Text = ResourceStrings.cpn(133250187)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217431)
                    .radioButton2.Text = ResourceStrings.cpn(133216926)
                    .radioButton3.Text = ResourceStrings.cpn(133216451)
                    .radioButton4.Text = ResourceStrings.cpn(133203966)
                    .radioButton5.Text = ResourceStrings.cpn(133203374)
                    .radioButton6.Text = ResourceStrings.cpn(133203150)
                    .radioButton7.Text = ResourceStrings.cpn(133202826)
                ' This topic offers seven choices, and radioButton2 and radioButton4 both take
                ' their caption from key 133216824. Its heading key, 133250239, is the same one
                ' the next case uses.
                Case ResourceStrings.cpn(133250808)
                    .Label6.Text = ResourceStrings.cpn(133250239)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217343)
                    .radioButton2.Text = ResourceStrings.cpn(133216824)
                    .radioButton3.Text = ResourceStrings.cpn(133216677)
                    .radioButton4.Text = ResourceStrings.cpn(133216824)
                    .radioButton5.Text = ResourceStrings.cpn(133203327)
                    .radioButton6.Text = ResourceStrings.cpn(133203086)
                    .radioButton7.Text = ResourceStrings.cpn(133202813)
                ' This topic offers eight choices. It shares the previous case's heading, so the
                ' two topics show the same Label6 text and the same GetLabelEleven text.
                Case ResourceStrings.cpn(133250792)
                    .Label6.Text = ResourceStrings.cpn(133250239)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217331)
                    .radioButton2.Text = ResourceStrings.cpn(133216806)
                    .radioButton3.Text = ResourceStrings.cpn(133216722)
                    .radioButton4.Text = ResourceStrings.cpn(133203861)
                    .radioButton5.Text = ResourceStrings.cpn(133203312)
                    .radioButton6.Text = ResourceStrings.cpn(133203135)
                    .radioButton7.Text = ResourceStrings.cpn(133202794)
                    .radioButton8.Text = ResourceStrings.cpn(133202518)
                ' This topic offers four choices, radioButton1 through radioButton4.
                Case ResourceStrings.cpn(133250329)
                    .Label6.Text = ResourceStrings.cpn(133250224)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217317)
                    .radioButton2.Text = ResourceStrings.cpn(133216857)
                    .radioButton3.Text = ResourceStrings.cpn(133216708)
                    .radioButton4.Text = ResourceStrings.cpn(133203840)
                ' This topic offers five choices. Several of its caption keys, such as 133217358
                ' and 133216332, come back in the later cases that share heading key 133249878.
                Case ResourceStrings.cpn(133250317)
                    .Label6.Text = ResourceStrings.cpn(133250215)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217358)
                    .radioButton2.Text = ResourceStrings.cpn(133217459)
                    .radioButton3.Text = ResourceStrings.cpn(133216760)
                    .radioButton4.Text = ResourceStrings.cpn(133216332)
                    .radioButton5.Text = ResourceStrings.cpn(133216383)
                ' This topic offers six choices, radioButton1 through radioButton6.
                Case ResourceStrings.cpn(133250354)
                    .Label6.Text = ResourceStrings.cpn(133250265)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217345)
                    .radioButton2.Text = ResourceStrings.cpn(133216841)
                    .radioButton3.Text = ResourceStrings.cpn(133216744)
                    .radioButton4.Text = ResourceStrings.cpn(133203884)
                    .radioButton5.Text = ResourceStrings.cpn(133203359)
                    .radioButton6.Text = ResourceStrings.cpn(133203115)
                ' This topic offers seven choices. The captions for radioButton5 and radioButton6
                ' come from keys in the 1332502xx to 1332503xx range, unlike the neighbouring
                ' cases.
                Case ResourceStrings.cpn(133250305)
                    .Label6.Text = ResourceStrings.cpn(133250250)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217394)
                    .radioButton2.Text = ResourceStrings.cpn(133216892)
                    .radioButton3.Text = ResourceStrings.cpn(133216282)
                    .radioButton4.Text = ResourceStrings.cpn(133203934)
                    .radioButton5.Text = ResourceStrings.cpn(133250303)
                    .radioButton6.Text = ResourceStrings.cpn(133250287)
                    .radioButton7.Text = ResourceStrings.cpn(133202843)
                ' This topic offers seven choices. Buttons 1, 2, 5, 6 and 7 reuse the caption keys
                ' of the seven-button case at key 133250387, while buttons 3 and 4 and the heading
                ' differ.
                Case ResourceStrings.cpn(133250341)
                    .Label6.Text = ResourceStrings.cpn(133249822)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217431)
                    .radioButton2.Text = ResourceStrings.cpn(133216926)
                    .radioButton3.Text = ResourceStrings.cpn(133216317)
                    .radioButton4.Text = ResourceStrings.cpn(133249808)
                    .radioButton5.Text = ResourceStrings.cpn(133203374)
                    .radioButton6.Text = ResourceStrings.cpn(133203150)
                    .radioButton7.Text = ResourceStrings.cpn(133202826)
                ' This topic offers eight choices. The heading and radioButton5 both read key
                ' 133203363, so Label6 shows the same text as the fifth option.
                Case ResourceStrings.cpn(133250371)
                    .Label6.Text = ResourceStrings.cpn(133203363)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217421)
                    .radioButton2.Text = ResourceStrings.cpn(133216913)
                    .radioButton3.Text = ResourceStrings.cpn(133216300)
                    .radioButton4.Text = ResourceStrings.cpn(133203487)
                    .radioButton5.Text = ResourceStrings.cpn(133203363)
                    .radioButton6.Text = ResourceStrings.cpn(133203136)
                    .radioButton7.Text = ResourceStrings.cpn(133202879)
                    .radioButton8.Text = ResourceStrings.cpn(133249840)
                ' This topic offers four choices, radioButton1 through radioButton4.
                Case ResourceStrings.cpn(133250412)
                    .Label6.Text = ResourceStrings.cpn(133249826)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217470)
                    .radioButton2.Text = ResourceStrings.cpn(133216899)
                    .radioButton3.Text = ResourceStrings.cpn(133216344)
                    .radioButton4.Text = ResourceStrings.cpn(133203463)
                ' This topic offers only three choices, the fewest of any case. Its heading key,
                ' 133249878, is shared with the next two cases, and its buttons 2 and 3 reuse
                ' caption keys from the five-button case at key 133250317.
                Case ResourceStrings.cpn(133250439)
                    .Label6.Text = ResourceStrings.cpn(133249878)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133249864)
                    .radioButton2.Text = ResourceStrings.cpn(133217358)
                    .radioButton3.Text = ResourceStrings.cpn(133216332)
                ' This topic offers five choices under the same heading as the previous case. Its
                ' captions reuse keys 133217358, 133217459, 133216383 and 133216332 from the case
                ' at key 133250317, in a different order for buttons 3 and 4.
                Case ResourceStrings.cpn(133250485)
                    .Label6.Text = ResourceStrings.cpn(133249878)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217358)
                    .radioButton2.Text = ResourceStrings.cpn(133217459)
                    .radioButton3.Text = ResourceStrings.cpn(133216383)
                    .radioButton4.Text = ResourceStrings.cpn(133216332)
                    .radioButton5.Text = ResourceStrings.cpn(133203412)
                ' This topic offers four choices and is the third case to use heading key
                ' 133249878.
                Case ResourceStrings.cpn(133250467)
                    .Label6.Text = ResourceStrings.cpn(133249878)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217443)
                    .radioButton2.Text = ResourceStrings.cpn(133216936)
                    .radioButton3.Text = ResourceStrings.cpn(133216367)
                    .radioButton4.Text = ResourceStrings.cpn(133203512)
                ' This is the first of the three selection-box topics, and Label6 is not set here.
                ' The If after the Select replaces Label6 with a fixed heading for all three.
                Case ResourceStrings.cpn(133250555)
                    ' Clearing the tick here, and not only hiding the box, is what makes the
                    ' Label5 copy at the end skip this topic.
                    .checkBox1.Visible = False
                    .checkBox1.Checked = False
                    ' This method only ever sets the selection box to Visible = True. Nothing here
                    ' hides it again when a later call picks a different topic.
                    .GetSelectionBox().Visible = True
                    ' Clearing the items first stops repeated calls for the same topic from
                    ' stacking duplicate entries in the list.
                    .GetSelectionBox().Items.Clear()
                    .GetSelectionBox().Items.Add(ResourceStrings.cpn(133217486))
                    .GetSelectionBox().Items.Add(ResourceStrings.cpn(133217477))
                    .GetSelectionBox().Items.Add(ResourceStrings.cpn(133217518))
                    .GetSelectionBox().Items.Add(ResourceStrings.cpn(133217531))
                    .GetSelectionBox().Items.Add(ResourceStrings.cpn(133217507))
                    ' Setting Text to the first added entry's string makes the box open showing
                    ' that entry.
                    .GetSelectionBox().Text = ResourceStrings.cpn(133217486)
                    ' The five radio buttons mirror the five list entries in the same order, so
                    ' list position n and radioButton n carry the same caption key.
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217486)
                    .radioButton2.Text = ResourceStrings.cpn(133217477)
                    .radioButton3.Text = ResourceStrings.cpn(133217518)
                    .radioButton4.Text = ResourceStrings.cpn(133217531)
                    .radioButton5.Text = ResourceStrings.cpn(133217507)
                ' This is the second selection-box topic, with five entries. Its second and third
                ' entries reuse keys 133217518 and 133217507 from the previous case, but in
                ' different list positions.
                Case ResourceStrings.cpn(133250542)
                    .checkBox1.Visible = False
                    .checkBox1.Checked = False
                    .GetSelectionBox().Visible = True
                    ' The list is emptied before it is refilled, so entries from the other
                    ' selection-box topic do not carry over when the user switches between them.
                    .GetSelectionBox().Items.Clear()
                    .GetSelectionBox().Items.Add(ResourceStrings.cpn(133217044))
                    .GetSelectionBox().Items.Add(ResourceStrings.cpn(133217518))
                    .GetSelectionBox().Items.Add(ResourceStrings.cpn(133217507))
                    .GetSelectionBox().Items.Add(ResourceStrings.cpn(133217033))
                    .GetSelectionBox().Items.Add(ResourceStrings.cpn(133217082))
                    ' The preset Text again uses the first entry's key, 133217044, keeping the
                    ' box's shown value in step with radioButton1.
                    .GetSelectionBox().Text = ResourceStrings.cpn(133217044)
                    ' The five radio buttons repeat the list entries in order, from radioButton1
                    ' to radioButton5.
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217044)
                    .radioButton2.Text = ResourceStrings.cpn(133217518)
                    .radioButton3.Text = ResourceStrings.cpn(133217507)
                    .radioButton4.Text = ResourceStrings.cpn(133217033)
                    .radioButton5.Text = ResourceStrings.cpn(133217082)
                ' This is the third selection-box topic, with four entries. Its key, 133188220, is
                ' also the first one tested in the If after the Select.
                Case ResourceStrings.cpn(133188220)
                    .checkBox1.Visible = False
                    .checkBox1.Checked = False
                    .GetSelectionBox().Visible = True
                    .GetSelectionBox().Items.Clear()
                    .GetSelectionBox().Items.Add(ResourceStrings.cpn(133217067))
                    .GetSelectionBox().Items.Add(ResourceStrings.cpn(133217116))
                    .GetSelectionBox().Items.Add(ResourceStrings.cpn(133217102))
                    .GetSelectionBox().Items.Add(ResourceStrings.cpn(133217088))
                    ' The box opens on the first of the four entries, the same key that
                    ' radioButton1 shows.
                    .GetSelectionBox().Text = ResourceStrings.cpn(133217067)
                    ' Only four buttons are shown here, matching the four list entries.
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217067)
                    .radioButton2.Text = ResourceStrings.cpn(133217116)
                    .radioButton3.Text = ResourceStrings.cpn(133217102)
                    .radioButton4.Text = ResourceStrings.cpn(133217088)
                ' This topic offers seven choices. It is the last case, so every earlier Case key
                ' is looked up before this one can match.
                Case ResourceStrings.cpn(133250457)
                    .Label6.Text = ResourceStrings.cpn(133249914)
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton1.Text = ResourceStrings.cpn(133217169)
                    .radioButton2.Text = ResourceStrings.cpn(133216543)
                    .radioButton3.Text = ResourceStrings.cpn(133216468)
                    .radioButton4.Text = ResourceStrings.cpn(133203600)
                    .radioButton5.Text = ResourceStrings.cpn(133203399)
                    .radioButton6.Text = ResourceStrings.cpn(133203189)
                    .radioButton7.Text = ResourceStrings.cpn(133202865)
            End Select

            ' This tests the same three keys that drive the selection-box cases, so it separates
            ' those topics from all others. The Or operator evaluates all three lookups even after
            ' a match.
            If e = ResourceStrings.cpn(133188220) Or e = ResourceStrings.cpn(133250542) Or e = ResourceStrings.cpn(133250555) Then
                ' GetLabTimetemp is only ever made visible here. No branch in this method hides
                ' it.
                .GetLabTimetemp().Visible = True
                .Label6.ResetText()
                ' The three selection-box topics all get this one heading. GetLabelEleven is not
                ' updated for them, so it keeps the text from the last other topic.
                .Label6.Text = ResourceStrings.cpn(133184044)
            Else

                ' The text is built as the heading just set by the Select followed by the
                ' cpn(133249902) suffix. For example, a heading "H" gives "H" plus that suffix.
                ' For a topic that matched no case, Label6 is still empty, so GetLabelEleven gets
                ' only the suffix.
                .GetLabelEleven().Text = .Label6.Text & ResourceStrings.cpn(133249902)
            End If
            ' The checkbox keeps its tick across calls, and only the selection-box cases clear it.
            ' A tick set while viewing one ordinary topic therefore still applies when the next
            ' ordinary topic is chosen.
            If .checkBox1.Checked = True Then

                ' Label5 was blanked at the top of the method, so it shows text only when this
                ' copy runs. It then holds exactly the combined heading and suffix computed just
                ' above.
                .Label5.Text = .GetLabelEleven().Text

            End If

        End With
    End Sub
End Module
