Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports WindowsApplication4.MainForm

Partial Module Calculator

    ''' <summary>
    ''' Builds a two-level catalogue of 31 roots, each with its own leaves, where every label comes
    ''' from ResourceStrings by integer key, so the wording lives in that lookup and only the shape
    ''' and order live here. Each root goes through the same three steps: add it to the root
    ''' collection, read it back through the index that Add returned into _lastNodeIndex, and keep
    ''' it in its own field. Its leaves are then hung off that field. Because the tree is cleared
    ''' first, a second call rebuilds the whole catalogue rather than adding a second copy after the
    ''' first.
    ''' </summary>
    Sub PopulateTree()
        ' ResetMainForm is called before any tree work. The steps below use only the DefInstance
        ' form and its treeView1, not anything this call returns, so they run the same way
        ' whatever the reset leaves on the form.
        ResetMainForm()
        ' The tree is made visible before it is filled. The additions below do not depend on
        ' visibility, because a hidden TreeView accepts nodes just the same. Doing it here means
        ' the Refresh that follows paints the control itself and not just an area of the form.
        WindowsApplication4.MainForm.DefInstance.treeView1.Visible = True
        ' Clear removes every root and every descendant with it, so a repeated call never stacks
        ' one catalogue on another. It also empties the root collection, so the first Add below
        ' returns 0 and each later root's index equals the number of roots added before it in this
        ' method.
        WindowsApplication4.MainForm.DefInstance.treeView1.Nodes.Clear()
        ' Refresh invalidates the control and repaints it at once, so the empty tree shows before
        ' the long run of additions starts, instead of the old contents staying on screen until
        ' the end.
        WindowsApplication4.MainForm.DefInstance.treeView1.Refresh()
        ' Inside this block a leading .Nodes always means the tree's root collection, and here it
        ' is used only to add roots and read them back. Leaves are never added through it, only
        ' through the section fields, so no leaf can land at the top level. Nothing here catches
        ' exceptions: if a lookup throws partway, the roots added so far stay in the tree, and the
        ' later fields still refer to the nodes that Clear removed.
        With WindowsApplication4.MainForm.DefInstance.treeView1
            ' Nodes.Add returns the new node's position in the root collection, and after the
            ' Clear this first call returns 0. The two numeric arguments are the image index and
            ' the selected-image index, both 2, so the icon does not change when the node is
            ' selected. This is the only root given 2; every later root uses 1.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133237890), 2, 2))
            ' Indexing the root collection with the value that Add just returned gives back the
            ' same TreeNode object, now attached to the tree. Children added through
            ' _firstGroupNode therefore appear under this root right away, with no further step
            ' needed.
            _firstGroupNode = .Nodes(_lastNodeIndex)
            ' Leaves use the text-only constructor, so their ImageIndex keeps its default and the
            ' TreeView's own ImageIndex decides their icon, while roots name theirs explicitly.
            ' Name is also left empty, so key-based searches such as Nodes.Find will not locate
            ' these nodes; only their text or position identifies them. Adding children does not
            ' expand the parent, so every root starts collapsed.
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133237922)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133237961)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133238002)))
            ' This fourth leaf closes the first section, so _firstGroupNode ends up with four
            ' children, added in the order of these calls.
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133237535)))

            ' The second root comes back from Add as index 1 and carries image 1 in both the
            ' normal and the selected state. Every root after it follows the same pattern.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133237512), 1, 1))
            ' _lastNodeIndex is overwritten for every root, so only its value straight after each
            ' Add is meaningful. The lookup must follow its own Add with no other assignment to
            ' _lastNodeIndex in between, or the field would pick up the wrong root.
            _secondGroupNode = .Nodes(_lastNodeIndex)
            ' Fifteen leaves follow in one unbroken run, at indices 0 to 14 of _secondGroupNode's
            ' own collection. Leaf indices restart at zero in every section, because each root
            ' owns a separate Nodes collection.
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133237552)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133237578)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133237600)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133237686)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133237703)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133237273)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133237290)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133237352)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133237425)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133237475)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133237049)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133237101)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133237171)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133237217)))
            ' This is the fifteenth and last leaf of the second section. The next Add goes back to
            ' the root collection, so nothing after it joins _secondGroupNode.
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133236770)))

            ' The third root returns index 2. Every earlier root was added in this same call after
            ' the Clear, so the value simply counts the roots that came before it.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133236833), 1, 1))
            ' _categoryNode holds the third root. The numbered fields carry on from 4, so the
            ' three roots with descriptive field names are the first three in the tree.
            _categoryNode = .Nodes(_lastNodeIndex)
            ' Four leaves go under _categoryNode at indices 0 to 3. Each is added through the
            ' field, never through .Nodes, which keeps them one level down.
            _categoryNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133236901)))
            _categoryNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133236963)))
            _categoryNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240612)))
            _categoryNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240734)))

            ' From here on, each field's suffix is one more than its root's index. For example,
            ' _sectionNode4 is the root that Add returns as 3, and by the same rule _sectionNode31
            ' ends up at 30.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133240783), 1, 1))
            ' Assigning the field here replaces any reference left from an earlier call. The older
            ' node was removed by the Clear above, so after this line the field refers only to the
            ' node now shown in the tree.
            _sectionNode4 = .Nodes(_lastNodeIndex)
            ' Four leaves go in at indices 0 to 3 under _sectionNode4.
            _sectionNode4.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240342)))
            _sectionNode4.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240409)))
            _sectionNode4.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240426)))
            _sectionNode4.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240498)))

            ' _sectionNode5 is root index 4, with image 1 in both states like the others.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133240537), 1, 1))
            _sectionNode5 = .Nodes(_lastNodeIndex)
            ' This long single run gives fifteen leaves at indices 0 to 14. The lookup keys here
            ' are not in ascending order, and they need not be: display order comes only from the
            ' order of these calls, because each key is only passed to ResourceStrings.GetString.
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240548)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240126)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240157)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240129)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240170)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240215)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240248)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240225)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240262)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240303)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239834)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239863)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239894)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239930)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239907)))

            ' _sectionNode6 takes root index 5.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133239999), 1, 1))
            _sectionNode6 = .Nodes(_lastNodeIndex)
            ' Seven leaves go in at indices 0 to 6; the next root Add ends this section.
            _sectionNode6.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240031)))
            _sectionNode6.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240046)))
            _sectionNode6.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239576)))
            _sectionNode6.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239606)))
            _sectionNode6.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239636)))
            _sectionNode6.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239622)))
            _sectionNode6.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239672)))

            ' _sectionNode7 is root index 6 and also receives seven leaves, at indices 0 to 6.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133239659), 1, 1))
            _sectionNode7 = .Nodes(_lastNodeIndex)
            _sectionNode7.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239680)))
            _sectionNode7.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239725)))
            _sectionNode7.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239767)))
            _sectionNode7.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239744)))
            _sectionNode7.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239320)))
            _sectionNode7.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239344)))
            _sectionNode7.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239389)))

            ' _sectionNode8 takes root index 7 and holds only two leaves. It and _sectionNode11
            ' are the smallest sections.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133239375), 1, 1))
            _sectionNode8 = .Nodes(_lastNodeIndex)
            ' Two leaves go in at indices 0 and 1, and then the next root starts.
            _sectionNode8.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239398)))
            _sectionNode8.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239487)))

            ' _sectionNode9 is root index 8 and receives eight leaves at indices 0 to 7.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133239518), 1, 1))
            _sectionNode9 = .Nodes(_lastNodeIndex)
            _sectionNode9.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239503)))
            _sectionNode9.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239059)))
            _sectionNode9.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239128)))
            _sectionNode9.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239143)))
            _sectionNode9.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239221)))
            _sectionNode9.Nodes.Add(New TreeNode(ResourceStrings.GetString(133239232)))
            _sectionNode9.Nodes.Add(New TreeNode(ResourceStrings.GetString(133238798)))
            _sectionNode9.Nodes.Add(New TreeNode(ResourceStrings.GetString(133238822)))

            ' Root index 9 belongs to _sectionNode10, which holds four leaves at indices 0 to 3.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133238856), 1, 1))
            _sectionNode10 = .Nodes(_lastNodeIndex)
            _sectionNode10.Nodes.Add(New TreeNode(ResourceStrings.GetString(133238904)))
            _sectionNode10.Nodes.Add(New TreeNode(ResourceStrings.GetString(133238936)))
            _sectionNode10.Nodes.Add(New TreeNode(ResourceStrings.GetString(133238972)))
            _sectionNode10.Nodes.Add(New TreeNode(ResourceStrings.GetString(133238989)))

            ' Root index 10 belongs to _sectionNode11, which ends with just two leaves.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133242653), 1, 1))
            _sectionNode11 = .Nodes(_lastNodeIndex)
            _sectionNode11.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242641)))
            _sectionNode11.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242681)))

            ' _sectionNode12 is root index 11. Its title key sits far from the keys around it,
            ' which changes nothing here, since keys are never compared or ordered in this method.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133208682), 1, 1))
            _sectionNode12 = .Nodes(_lastNodeIndex)
            ' Seven leaves go in at indices 0 to 6.
            _sectionNode12.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242716)))
            _sectionNode12.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242742)))
            _sectionNode12.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242809)))
            _sectionNode12.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242876)))
            _sectionNode12.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242418)))
            _sectionNode12.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242470)))
            _sectionNode12.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242503)))

            ' Root index 12 belongs to _sectionNode13, the second-largest section, with fifty-five
            ' leaves spread over six runs separated by blank lines.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133242538), 1, 1))
            _sectionNode13 = .Nodes(_lastNodeIndex)
            ' The first run puts twenty-two leaves at indices 0 to 21.
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242577)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242122)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242144)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242228)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242208)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242250)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242295)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242318)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242344)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241867)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241892)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241974)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242000)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242026)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242055)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133242080)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241643)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241667)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241698)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241790)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241823)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241854)))

            ' The blank line above is only source layout, so this run joins the same child list
            ' with no divider. It starts at index 22 and reaches 35 after fourteen leaves.
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241372)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241345)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241379)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241471)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241496)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241518)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241548)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241579)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241142)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241154)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241237)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241263)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241263)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241339)))

            ' Five more leaves take indices 36 to 40, still under _sectionNode13.
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240842)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240914)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133240931)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241014)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133241086)))

            ' Another five take indices 41 to 45. The jump in key values from the previous run has
            ' no effect on the tree.
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133261060)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133261142)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133261162)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133261242)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133261260)))

            ' Six leaves take indices 46 to 51.
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260828)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260846)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260925)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260943)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133261022)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133261034)))

            ' The last three leaves take indices 52 to 54, bringing _sectionNode13 to fifty-five
            ' children.
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260594)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260668)))
            _sectionNode13.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260686)))

            ' Root index 13 belongs to _sectionNode14, which collects forty-seven leaves over
            ' eight runs.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133260745), 1, 1))
            _sectionNode14 = .Nodes(_lastNodeIndex)
            ' The first run puts eight leaves at indices 0 to 7.
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260786)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260305)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260337)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260370)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260394)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260421)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260448)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260529)))

            ' Seven more take indices 8 to 14 in the same collection.
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260035)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260073)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260102)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260139)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260212)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260226)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260259)))

            ' Five leaves take indices 15 to 19.
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259859)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259889)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259921)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259939)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133260016)))

            ' Six leaves take indices 20 to 25.
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259570)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259636)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259668)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259694)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259716)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259749)))

            ' Seven leaves take indices 26 to 32.
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259266)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259359)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259390)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259422)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259450)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259478)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259513)))

            ' Six leaves take indices 33 to 38.
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133263121)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133263154)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133263177)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133263257)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133263269)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133263353)))

            ' Five leaves take indices 39 to 43.
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262863)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262891)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262919)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262984)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133263103)))

            ' The final three take indices 44 to 46, for forty-seven in all under _sectionNode14.
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262638)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262708)))
            _sectionNode14.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262767)))

            ' _sectionNode15 is root index 14 and the largest section, with sixty-eight leaves in
            ' fifteen runs. All of them are added through the same field, so they form one flat
            ' list with no sub-grouping.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133262818), 1, 1))
            _sectionNode15 = .Nodes(_lastNodeIndex)
            ' The first seven leaves take indices 0 to 6.
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262349)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262381)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262406)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262432)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262465)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262498)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262579)))

            ' Seven more take indices 7 to 13.
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262087)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262173)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262207)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262179)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262268)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262277)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262308)))

            ' Four leaves take indices 14 to 17.
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133261864)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133261932)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133261989)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133262077)))

            ' Four leaves take indices 18 to 21.
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133261627)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133261688)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133261740)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133261813)))

            ' Four leaves take indices 22 to 25.
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133261370)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133261427)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133261476)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133261542)))

            ' Four leaves take indices 26 to 29; the larger key values here do not affect
            ' placement.
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265199)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265264)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265338)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265390)))

            ' Five leaves take indices 30 to 34.
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133264951)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133264974)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265053)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265058)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265126)))

            ' Four leaves take indices 35 to 38.
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133264673)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133264797)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133264812)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133264894)))

            ' Six leaves take indices 39 to 44.
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133264407)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133264418)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133264492)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133264521)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133264546)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133264634)))

            ' Four leaves take indices 45 to 48.
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133264141)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133264211)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133264269)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133264331)))

            ' Four leaves take indices 49 to 52.
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133263874)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133263938)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133264002)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133264069)))

            ' Four leaves take indices 53 to 56.
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133263619)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133263685)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133263802)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133263869)))

            ' Four leaves take indices 57 to 60.
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133263421)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133263478)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133263544)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133263611)))

            ' Four leaves take indices 61 to 64.
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133267261)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133267327)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133267386)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133267454)))

            ' The final three take indices 65 to 67, so _sectionNode15 ends with sixty-eight
            ' children.
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133267006)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133267015)))
            _sectionNode15.Nodes.Add(New TreeNode(ResourceStrings.GetString(133267088)))

            ' Root index 15 belongs to _sectionNode16, which gets thirteen leaves in four runs.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133267163), 1, 1))
            _sectionNode16 = .Nodes(_lastNodeIndex)
            _sectionNode16.Nodes.Add(New TreeNode(ResourceStrings.GetString(133267194)))
            _sectionNode16.Nodes.Add(New TreeNode(ResourceStrings.GetString(133266738)))
            _sectionNode16.Nodes.Add(New TreeNode(ResourceStrings.GetString(133266847)))
            _sectionNode16.Nodes.Add(New TreeNode(ResourceStrings.GetString(133266899)))

            ' Four leaves take indices 4 to 7.
            _sectionNode16.Nodes.Add(New TreeNode(ResourceStrings.GetString(133266456)))
            _sectionNode16.Nodes.Add(New TreeNode(ResourceStrings.GetString(133266502)))
            _sectionNode16.Nodes.Add(New TreeNode(ResourceStrings.GetString(133266617)))
            _sectionNode16.Nodes.Add(New TreeNode(ResourceStrings.GetString(133266676)))

            ' Four leaves take indices 8 to 11.
            _sectionNode16.Nodes.Add(New TreeNode(ResourceStrings.GetString(133266222)))
            _sectionNode16.Nodes.Add(New TreeNode(ResourceStrings.GetString(133266285)))
            _sectionNode16.Nodes.Add(New TreeNode(ResourceStrings.GetString(133266359)))
            _sectionNode16.Nodes.Add(New TreeNode(ResourceStrings.GetString(133266429)))

            ' A single leaf sits in its own run at index 12 and closes the section.
            _sectionNode16.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265971)))

            ' Root index 16 belongs to _sectionNode17, which holds twenty-six leaves.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133266025), 1, 1))
            _sectionNode17 = .Nodes(_lastNodeIndex)
            ' Nine leaves take indices 0 to 8.
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133266050)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133266130)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133266159)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265667)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265754)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265778)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265808)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265840)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265859)))

            ' Seven leaves take indices 9 to 15.
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265437)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265471)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265493)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265517)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265546)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265628)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133265659)))

            ' Seven more take indices 16 to 22.
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133252864)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133252952)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133252979)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133253014)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133253038)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133253073)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133253094)))

            ' The last three take indices 23 to 25.
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133252611)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133252691)))
            _sectionNode17.Nodes.Add(New TreeNode(ResourceStrings.GetString(133252721)))

            ' Root index 17 belongs to _sectionNode18, which gets twenty-five leaves.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133252750), 1, 1))
            _sectionNode18 = .Nodes(_lastNodeIndex)
            ' Two leaves take indices 0 and 1 before the blank line.
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133252784)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133252855)))

            ' The unbroken run that follows adds twenty-three leaves at indices 2 to 24.
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133252437)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133252504)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133252597)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133252133)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133252239)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133252288)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133251842)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133251912)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133252012)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133251615)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133251662)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133251775)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133251357)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133251417)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133251457)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133251098)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133251146)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133251253)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133251318)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133254915)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255000)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255009)))
            _sectionNode18.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255080)))

            ' Root index 18 belongs to _sectionNode19, which holds thirty-three leaves.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133255153), 1, 1))
            _sectionNode19 = .Nodes(_lastNodeIndex)
            ' This is a single run of thirty-three leaves, at indices 0 to 32. The blank-line
            ' grouping used in other sections does not appear here, but that would not change the
            ' tree either way.
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133254656)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133254729)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133254801)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133254865)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133254418)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133254485)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133254556)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133254189)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133254299)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133254344)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133253932)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133254035)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133254081)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133253645)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133253759)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133253798)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133253871)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133253462)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133253483)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133253557)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133253629)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133253141)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133253196)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133253271)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133253286)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133253360)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257008)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257071)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257129)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256730)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256768)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256833)))
            _sectionNode19.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256462)))

            ' Root index 19 belongs to _sectionNode20, which has five leaves.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133256596), 1, 1))
            _sectionNode20 = .Nodes(_lastNodeIndex)
            _sectionNode20.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256576)))
            _sectionNode20.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256669)))
            _sectionNode20.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256694)))
            _sectionNode20.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256211)))
            ' This fifth leaf's key lies far from the others in the run. Like every key it is only
            ' looked up, so its place, index 4, comes from the position of this call alone.
            _sectionNode20.Nodes.Add(New TreeNode(ResourceStrings.GetString(133175753)))

            ' Root index 20 belongs to _sectionNode21, which gets thirty-nine leaves in four runs.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133256236), 1, 1))
            _sectionNode21 = .Nodes(_lastNodeIndex)
            ' Eight leaves take indices 0 to 7.
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256276)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256268)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256259)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256307)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256292)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256340)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256324)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256374)))

            ' Four leaves take indices 8 to 11.
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256414)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256399)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256445)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256427)))

            ' Sixteen leaves take indices 12 to 27.
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255961)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255939)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255983)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256027)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256011)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256063)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256047)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256034)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256086)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256072)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256123)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256106)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256157)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256140)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256188)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133256172)))

            ' Eleven leaves take indices 28 to 38, completing the section.
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255708)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255692)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255740)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255724)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255772)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255756)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255807)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255790)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255777)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255824)))
            _sectionNode21.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255811)))

            ' Root index 21 belongs to _sectionNode22, which holds seven leaves at indices 0 to 6.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133255858), 1, 1))
            _sectionNode22 = .Nodes(_lastNodeIndex)
            _sectionNode22.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255841)))
            _sectionNode22.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255916)))
            _sectionNode22.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255472)))
            _sectionNode22.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255489)))
            _sectionNode22.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255561)))
            _sectionNode22.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255635)))
            _sectionNode22.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255666)))

            ' Root index 22 belongs to _sectionNode23, which gets twenty-three leaves in three
            ' runs.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133255187), 1, 1))
            _sectionNode23 = .Nodes(_lastNodeIndex)
            ' Eight leaves take indices 0 to 7.
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255225)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255215)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255203)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255255)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255239)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255285)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255266)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255312)))

            ' Five leaves take indices 8 to 12.
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255356)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255336)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255380)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255360)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133255402)))

            ' Ten leaves take indices 13 to 22.
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259028)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259068)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259044)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259085)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259123)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259109)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259157)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259145)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259193)))
            _sectionNode23.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259231)))

            ' Root index 23 belongs to _sectionNode24, which has four leaves.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133259213), 1, 1))
            _sectionNode24 = .Nodes(_lastNodeIndex)
            _sectionNode24.Nodes.Add(New TreeNode(ResourceStrings.GetString(133259248)))
            _sectionNode24.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258761)))
            _sectionNode24.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258787)))
            _sectionNode24.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258911)))

            ' Root index 24 belongs to _sectionNode25, which has seven leaves.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133258964), 1, 1))
            _sectionNode25 = .Nodes(_lastNodeIndex)
            _sectionNode25.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258997)))
            _sectionNode25.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258518)))
            _sectionNode25.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258555)))
            _sectionNode25.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258531)))
            _sectionNode25.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258567)))
            _sectionNode25.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258604)))
            _sectionNode25.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258644)))

            ' Root index 25 belongs to _sectionNode26, which gets twenty leaves in one run at
            ' indices 0 to 19.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133258682), 1, 1))
            _sectionNode26 = .Nodes(_lastNodeIndex)
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258663)))
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258691)))
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258725)))
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258244)))
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258279)))
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258358)))
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258391)))
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258420)))
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258434)))
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258002)))
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258038)))
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258019)))
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258049)))
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258143)))
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258174)))
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258147)))
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258239)))
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133258209)))
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257728)))
            _sectionNode26.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257763)))

            ' Root index 26 belongs to _sectionNode27, which has four leaves.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133257798), 1, 1))
            _sectionNode27 = .Nodes(_lastNodeIndex)
            _sectionNode27.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257840)))
            _sectionNode27.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257904)))
            _sectionNode27.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257982)))
            _sectionNode27.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257501)))

            ' Root index 27 belongs to _sectionNode28, which gets twenty-one leaves in three runs.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133257515), 1, 1))
            _sectionNode28 = .Nodes(_lastNodeIndex)
            ' Twelve leaves take indices 0 to 11.
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257559)))
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257583)))
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257610)))
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257636)))
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257723)))
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257231)))
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257251)))
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257342)))
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257370)))
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257401)))
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257416)))
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133257445)))

            ' Six leaves take indices 12 to 17.
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277493)))
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277518)))
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277545)))
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277571)))
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277658)))
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277687)))

            ' Three leaves take indices 18 to 20.
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277192)))
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277221)))
            _sectionNode28.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277310)))

            ' Root index 28 belongs to _sectionNode29, which has forty leaves in four runs.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133277337), 1, 1))
            _sectionNode29 = .Nodes(_lastNodeIndex)

            ' The blank line above is only layout. The field is already set, and that is all the
            ' Add calls below need. The first run puts seven leaves at indices 0 to 6.
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277375)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277361)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133201404)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277346)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277387)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277438)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277421)))

            ' Fifteen leaves take indices 7 to 21.
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276958)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276945)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276987)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276973)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277015)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277001)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277044)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277028)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277078)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277060)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277103)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277145)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277078)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277180)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133277165)))

            ' Sixteen leaves take indices 22 to 37.
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276703)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276682)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276726)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276713)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276760)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276746)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276788)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276772)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133200956)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276822)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276811)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276852)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276888)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276925)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276913)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276897)))

            ' The last two take indices 38 and 39, giving _sectionNode29 forty children.
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276427)))
            _sectionNode29.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276473)))

            ' Root index 29 belongs to _sectionNode30, which has eight leaves at indices 0 to 7.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133276458), 1, 1))
            _sectionNode30 = .Nodes(_lastNodeIndex)
            _sectionNode30.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276493)))
            _sectionNode30.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276519)))
            _sectionNode30.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276604)))
            _sectionNode30.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276630)))
            _sectionNode30.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276658)))
            _sectionNode30.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276166)))
            _sectionNode30.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276197)))
            _sectionNode30.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276228)))

            ' The last root is added here as index 30. The blank line before its lookup does not
            ' matter, as long as nothing reassigns _lastNodeIndex in between.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133276263), 1, 1))

            ' _sectionNode31 is the thirty-first root. _lastNodeIndex keeps the value 30 after the
            ' method returns.
            _sectionNode31 = .Nodes(_lastNodeIndex)
            ' Five leaves take indices 0 to 4 and close the catalogue.
            _sectionNode31.Nodes.Add(New TreeNode(ResourceStrings.GetString(133188908)))
            _sectionNode31.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276300)))
            _sectionNode31.Nodes.Add(New TreeNode(ResourceStrings.GetString(133176230)))
            _sectionNode31.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276343)))
            _sectionNode31.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276382)))

        End With
        ' Outside the With block the full path to the tree is written out again. This second
        ' Refresh repaints once every node is in place, just as the first one did for the empty
        ' tree.
        WindowsApplication4.MainForm.DefInstance.treeView1.Refresh()

    End Sub

End Module
