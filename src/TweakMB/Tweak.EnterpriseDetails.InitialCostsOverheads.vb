' Supplies a per-setting integer table for three weavery costs and four workshop overheads, keyed
' on the label currently held in frmMain.modType. Each read-only property re-reads that shared
' label on every call, matches it against the same seventeen labels, and returns the value listed
' for that row. The structure stores nothing itself, so results follow whatever frmMain.modType
' holds at the moment of the read. Labels must match exactly, including the double space after the
' colon and the spacing around "(default)". A label not listed returns 0, and the M&B row returns
' -1.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _EnterpriseDetails

        ''' <summary>
        ''' Looks up the velvet weavery value for the active label; when adding a new label, add a
        ''' row here and in every sibling property, or that label falls through to 0 in the ones
        ''' left out.
        ''' </summary>
        Public ReadOnly Property WeaveryVelvetInitialCostField() As Integer
            Get
                ' Read fresh on each access rather than cached, so a label changed after an
                ' earlier read is reflected on the next read.
                Dim m As String = frmMain.modType
                Select Case m
                    ' Four properties (velvet, wool, linen, tannery) list Native 1.143 exactly 25
                    ' above Native 1.134: here 1066 against 1041. The three overhead properties
                    ' give both versions the same value.
                    Case "WARBAND:  Native 1.143  (default)" : Return 1066
                    Case "WARBAND:  Native 1.134" : Return 1041
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1041
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1096
                    ' Brytenwalda 1.335 and 1.36 share every value in this file. For velvet the
                    ' step over Native 1.134 is 215 (1256 against 1041), while wool, linen and
                    ' tannery step by 165.
                    Case "WARBAND:  Brytenwalda 1.335" : Return 1256
                    Case "WARBAND:  Brytenwalda 1.36" : Return 1256
                    Case "WARBAND:  Custom Commander 1.326" : Return 1041
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1041
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 1041
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 1041
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1046
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1046
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1046
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 1071
                    Case "WF&S:  Native 1.143  (default)" : Return 1041
                    Case "WF&S:  Native 1.138 - 1.139" : Return 1041
                    ' The M&B row returns -1, which keeps it apart from the 0 returned for labels
                    ' with no row.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
                ' Reached when no Case matched, such as an unset or unrecognized label, so the
                ' caller gets 0 rather than an exception.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Wool weavery lookup with the same labels and matching rules as velvet, listed at lower
        ''' values.
        ''' </summary>
        Public ReadOnly Property WeaveryWoolInitialCostField() As Integer
            Get
                Dim m As String = frmMain.modType
                Select Case m
                    Case "WARBAND:  Native 1.143  (default)" : Return 711
                    Case "WARBAND:  Native 1.134" : Return 686
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 686
                    ' Brytenwalda 1.332 sits exactly 55 above Native 1.134 in all seven
                    ' properties; here 741 against 686.
                    Case "WARBAND:  Brytenwalda 1.332" : Return 741
                    Case "WARBAND:  Brytenwalda 1.335" : Return 851
                    Case "WARBAND:  Brytenwalda 1.36" : Return 851
                    Case "WARBAND:  Custom Commander 1.326" : Return 686
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 686
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 686
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 686
                    ' The three Pendor 3.2 to 3.3 rows sit 5 above Native 1.134 in all seven
                    ' properties: 691 against 686.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 691
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 691
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 691
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 716
                    Case "WF&S:  Native 1.143  (default)" : Return 686
                    Case "WF&S:  Native 1.138 - 1.139" : Return 686
                    ' As with velvet, -1 here marks the M&B row.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Linen weavery lookup, following the same row layout as wool and velvet.
        ''' </summary>
        Public ReadOnly Property WeaveryLinenInitialCostField() As Integer
            Get
                Dim m As String = frmMain.modType
                Select Case m
                    Case "WARBAND:  Native 1.143  (default)" : Return 801
                    Case "WARBAND:  Native 1.134" : Return 776
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 776
                    Case "WARBAND:  Brytenwalda 1.332" : Return 831
                    Case "WARBAND:  Brytenwalda 1.335" : Return 941
                    Case "WARBAND:  Brytenwalda 1.36" : Return 941
                    Case "WARBAND:  Custom Commander 1.326" : Return 776
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 776
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 776
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 776
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 781
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 781
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 781
                    ' Pendor 3.41 adds a further 25 over the earlier Pendor rows for the three
                    ' weaveries and the tannery (806 against 781). For bakery, brewery and wine
                    ' press it keeps the earlier value.
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 806
                    Case "WF&S:  Native 1.143  (default)" : Return 776
                    Case "WF&S:  Native 1.138 - 1.139" : Return 776
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
                ' Unlisted labels fall through to 0 here too.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Bakery overhead lookup. Unlike the weavery values, the two Warband Native versions share
        ''' a value (166).
        ''' </summary>
        Public ReadOnly Property BakeryOverheadField() As Integer
            Get
                Dim m As String = frmMain.modType
                Select Case m
                    Case "WARBAND:  Native 1.143  (default)" : Return 166
                    Case "WARBAND:  Native 1.134" : Return 166
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 166
                    Case "WARBAND:  Brytenwalda 1.332" : Return 221
                    ' Brytenwalda 1.335 and 1.36 add 80 over Native 1.134 in bakery, brewery and
                    ' wine press: here 246 against 166.
                    Case "WARBAND:  Brytenwalda 1.335" : Return 246
                    Case "WARBAND:  Brytenwalda 1.36" : Return 246
                    Case "WARBAND:  Custom Commander 1.326" : Return 166
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 166
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 166
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 166
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 171
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 171
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 171
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 171
                    Case "WF&S:  Native 1.143  (default)" : Return 166
                    Case "WF&S:  Native 1.138 - 1.139" : Return 166
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
                ' 0 for any label not listed above.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Brewery overhead lookup, following the bakery pattern shifted up by 60. For example, 226
        ''' against 166 for the Native rows.
        ''' </summary>
        Public ReadOnly Property BreweryOverheadField() As Integer
            Get
                Dim m As String = frmMain.modType
                Select Case m
                    Case "WARBAND:  Native 1.143  (default)" : Return 226
                    Case "WARBAND:  Native 1.134" : Return 226
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 226
                    Case "WARBAND:  Brytenwalda 1.332" : Return 281
                    ' As in bakery, 306 is Native 1.134's 226 plus 80.
                    Case "WARBAND:  Brytenwalda 1.335" : Return 306
                    Case "WARBAND:  Brytenwalda 1.36" : Return 306
                    Case "WARBAND:  Custom Commander 1.326" : Return 226
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 226
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 226
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 226
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 231
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 231
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 231
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 231
                    Case "WF&S:  Native 1.143  (default)" : Return 226
                    Case "WF&S:  Native 1.138 - 1.139" : Return 226
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
                ' Unmatched labels, including an empty one, return 0.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Tannery overhead lookup, which follows the weavery pattern instead of the other
        ''' overheads: Native 1.143 is 25 above 1.134, and Brytenwalda 1.335 adds 165.
        ''' </summary>
        Public ReadOnly Property TanneryOverheadField() As Integer
            Get
                Dim m As String = frmMain.modType
                Select Case m
                    Case "WARBAND:  Native 1.143  (default)" : Return 551
                    Case "WARBAND:  Native 1.134" : Return 526
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 526
                    Case "WARBAND:  Brytenwalda 1.332" : Return 581
                    Case "WARBAND:  Brytenwalda 1.335" : Return 691
                    Case "WARBAND:  Brytenwalda 1.36" : Return 691
                    Case "WARBAND:  Custom Commander 1.326" : Return 526
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 526
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 526
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 526
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 531
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 531
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 531
                    ' 556 is the earlier Pendor value 531 plus 25, matching the weavery rows
                    ' rather than the flat Pendor overheads.
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 556
                    Case "WF&S:  Native 1.143  (default)" : Return 526
                    Case "WF&S:  Native 1.138 - 1.139" : Return 526
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Wine press overhead lookup, following the bakery and brewery pattern 115 above bakery.
        ''' For example, 281 against 166 for the Native rows.
        ''' </summary>
        Public ReadOnly Property WinePressOverheadField() As Integer
            Get
                Dim m As String = frmMain.modType
                Select Case m
                    Case "WARBAND:  Native 1.143  (default)" : Return 281
                    Case "WARBAND:  Native 1.134" : Return 281
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 281
                    Case "WARBAND:  Brytenwalda 1.332" : Return 336
                    ' 361 is Native 1.134's 281 plus 80, the same step seen in bakery and brewery.
                    Case "WARBAND:  Brytenwalda 1.335" : Return 361
                    Case "WARBAND:  Brytenwalda 1.36" : Return 361
                    Case "WARBAND:  Custom Commander 1.326" : Return 281
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 281
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 281
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 281
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 286
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 286
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 286
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 286
                    Case "WF&S:  Native 1.143  (default)" : Return 281
                    Case "WF&S:  Native 1.138 - 1.139" : Return 281
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
                ' Default for any label not listed, kept consistent with every sibling property.
                Return 0
            End Get
        End Property

    End Structure

End Class
End Namespace
