' Returns fixed strings of space-separated integers for each property, chosen by the label
' currently held in frmMain.modType. LineID exposes two structure fields, and each read-only
' property on them runs a Select Case over that shared label. Nothing is cached and no property
' reads a field, so changing frmMain.modType changes every later result, and callers must set the
' label before reading. A label that is not listed gets the shared frmMain.dummyString, and some
' listed labels also return that value for properties that have no entry. The second structure's
' strings start with a 0 followed by two spaces, unlike the first structure's.
Namespace MB_test

''' <summary>
''' Holds the two lookup structures as public fields; the properties depend only on frmMain.modType,
''' so any LineID instance, even a fresh one, gives the same answers as any other.
''' </summary>
Public Class LineID

    ''' <summary>
    ''' A value-type field needs no construction: reading SimpleTriggers.Eating works on the default
    ''' structure straight away.
    ''' </summary>
    Public SimpleTriggers As _SimpleTriggers
    ''' <summary>
    ''' Same pattern as SimpleTriggers: a default-initialised structure whose four properties read
    ''' only frmMain.modType.
    ''' </summary>
    Public Triggers As _Triggers

    ''' <summary>
    ''' Every property below lists the same thirteen labels in the same order, so adding a new label
    ''' means adding a Case to each property, or that property silently falls back to
    ''' frmMain.dummyString for it.
    ''' </summary>
    Public Structure _SimpleTriggers
        Public _Eating As String
        Public _LordEscapeRates As String
        Public _BanditSpawnTime As String
        Public _PayTroops As String
        Public _LordRansomTimer As String
        Public _FiefIncome As String
        Public _BookRead As String
        Public _MillProsperity As String
        Public _SchoolRelation As String
        Public _FarmerProsperity As String
        Public _TournamentFrequency As String

        ''' <summary>
        ''' Picks one of several string shapes for the label. Four labels share a five-token form,
        ''' others extend it with an eight-token tail, and the second-to-last label uses a different
        ''' four-token form.
        ''' </summary>
        Public ReadOnly Property Eating() As String
            Get
                ' Select Case compares modType with each label in turn. A caller's label that
                ' differs by even one character, such as losing one of the two spaces after the
                ' colon, reaches Case Else instead.
                Select Case frmMain.modType
                    '34 Eating (Beer, Ale) (Buy/Sell 1)
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Five tokens: 48 31 2 144115188075856283 0. Labels five through eleven
                        ' keep tokens two to five (or change just the fourth, as the next long
                        ' form does) and append the same eight tokens starting 1650.
                        Return " 48 31 2 144115188075856283 0 "
                    Case "WARBAND:  Native 1.134"
                        Return " 48 31 2 144115188075856283 0 "
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return " 48 31 2 144115188075856283 0 "
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return " 48 31 2 144115188075856283 0 "
                    Case "WARBAND:  Custom Commander 1.326"
                        ' This form starts with 78 and its fourth token ends in 342 instead of
                        ' 283. The appended tail from 1650 to the final 0 matches the other long
                        ' forms token for token.
                        Return "78 31 2 144115188075856342 0 1650 2 1224979098644774912 648518346341351424 2133 2 1224979098644774913 0 "
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return " 48 31 2 144115188075856283 0 1650 2 1224979098644774912 648518346341351424 2133 2 1224979098644774913 0 " 'is this right?   yes, sort of looks right, 2 different troop condition blocks for the food type....ok
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        ' This label and the next start with 87. The rest of each string matches
                        ' the long form used by the sixth and the three following labels, which
                        ' all start with 48.
                        Return " 87 31 2 144115188075856283 0 1650 2 1224979098644774912 648518346341351424 2133 2 1224979098644774913 0 "
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return " 87 31 2 144115188075856283 0 1650 2 1224979098644774912 648518346341351424 2133 2 1224979098644774913 0 "
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return " 48 31 2 144115188075856283 0 1650 2 1224979098644774912 648518346341351424 2133 2 1224979098644774913 0 "
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return " 48 31 2 144115188075856283 0 1650 2 1224979098644774912 648518346341351424 2133 2 1224979098644774913 0 "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return " 48 31 2 144115188075856283 0 1650 2 1224979098644774912 648518346341351424 2133 2 1224979098644774913 0 "
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        ' Only four tokens, with the same 1 1 1 lead that every BanditSpawnTime
                        ' string uses, rather than the 31 2 sequence the other labels return here.
                        Return " 1 1 1 936748722493063866 " '3 30s, but only 1 trigger here?? does cCondition run every time? 936748722493063866 is merchant??   yeah I'd say it runs every day/time regardless of conditions.  so better to disable.  and yes, 936748722493063866 is merch as well as that IP room code along with the *128 is the talk to code.   ----  yea I had noticed the 128 before, but now I see what it is for.  talk to.  yes, those are all X128.
                    Case "M&B:  Native 1.011  (default)"
                        ' Three tokens, so this is the shortest Eating value. It stops where the
                        ' others give their fourth token.
                        Return " 37 31 2 " '031 
                    ' Unlisted labels share frmMain.dummyString, the same value listed labels
                    ' return when a property has no entry for them.
                    Case Else : Return frmMain.dummyString
                End Select

            End Get
        End Property
        ''' <summary>
        ''' Most labels get 9 1 3, either alone or followed by two more tokens whose last is always
        ''' 648518346341351424. One label uses a separate shape starting 16 2133 2.
        ''' </summary>
        Public ReadOnly Property LordEscapeRates() As String
            Get
                Select Case frmMain.modType
                    '35 Lord escape rates (set Mult to 0 for 0 escape but still allows them to be kidnapped)
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Three tokens only. The second label and the last label return the
                        ' identical text.
                        Return " 9 1 3 " '3
                    Case "WARBAND:  Native 1.134"
                        Return " 9 1 3 " '3 
                    Case "WARBAND:  1257 AD 0.95pre10"
                        ' The five-token form 9 1 3 X 648518346341351424. Across labels only X
                        ' changes; here it ends in 623, and for the next matching label it ends in
                        ' 620.
                        Return " 9 1 3 936748722493063623 648518346341351424 " '0.013
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' This label alone breaks from the 9 1 3 pattern: five tokens starting 16
                        ' 2133 2, with 360287970189639680 in the last place instead of
                        ' 648518346341351424.
                        Return " 16 2133 2 1224979098644774912 360287970189639680 " '0.005
                    Case "WARBAND:  Custom Commander 1.326"
                        Return " 9 1 3 936748722493063620 648518346341351424 " '0.024
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return " 9 1 3 936748722493063621 648518346341351424 " '0.015
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return " 9 1 3 936748722493063622 648518346341351424 " '0.014
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return " 9 1 3 936748722493063624 648518346341351424 " '0.017
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' The two Pendor labels 3.204 and 3.205 return the same text. The label
                        ' after them differs only by X being one higher, ending 638 instead of
                        ' 637.
                        Return " 9 1 3 936748722493063637 648518346341351424 " '0.05
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return " 9 1 3 936748722493063637 648518346341351424 " '0.05
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return " 9 1 3 936748722493063638 648518346341351424 " '0.05
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return " 9 1 3 936748722493063606 648518346341351424 " '0.006
                    Case "M&B:  Native 1.011  (default)"
                        Return " 9 1 3 " '.004
                    Case Else : Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every label returns four tokens, N 1 1 X. N is 1 except for one label, and X is one of a
        ''' few values near 936748722493063588.
        ''' </summary>
        Public ReadOnly Property BanditSpawnTime() As String
            Get
                Select Case frmMain.modType
                    '36 Frequent spawning of bandits ' + nothing in C.C.?   'nope, no line in C.C. or WF&S.   this is basically defining the "spawn rate".by value.   Conditions as a means to e.s.c.
                    Case "WARBAND:  Native 1.143  (default)"
                        ' The first two labels return byte-for-byte the same text, whatever the
                        ' trailing note on the second Case line says.
                        Return " 1 1 1 936748722493063588 " '1
                    Case "WARBAND:  Native 1.134" 'disabled
                        Return " 1 1 1 936748722493063588 "
                    Case "WARBAND:  1257 AD 0.95pre10"
                        ' This label alone has 3 as its first token. The eighth label shares the
                        ' same X, ending 591, but keeps 1 as its first token, so the two strings
                        ' differ only at the start.
                        Return " 3 1 1 936748722493063591 " '3
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return " 1 1 1 936748722493063592 " '1
                    Case "WARBAND:  Custom Commander 1.326"
                        Return " 1 1 1 936748722493063588 " '1
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return " 1 1 1 936748722493063589 " '1
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return " 1 1 1 936748722493063589 " '1
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return " 1 1 1 936748722493063591 " '3
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return " 1 1 1 936748722493063588 " '1
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return " 1 1 1 936748722493063588 " '1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return " 1 1 1 936748722493063588 " '1
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return " 1 1 1 936748722493063588 " '1
                    Case "M&B:  Native 1.011  (default)"
                        ' The last label's X ends in 455, well below the 588 to 592 range the
                        ' other labels use.
                        Return " 1 1 1 936748722493063455 " '2
                    Case Else : Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The strings come in four shapes: a nine-token native form; that form with extra tokens;
        ''' a form that repeats one number several times; and a 62 1 1 form for three labels.
        ''' </summary>
        Public ReadOnly Property PayTroops() As String
            Get
                Select Case frmMain.modType
                    '37 Pay per troop/day
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Nine tokens: 7, then two runs of 2133 2 <number> <value>, giving value 0
                        ' for the number ending 165 and 15 for the one ending 166.
                        Return " 7 2133 2 144115188075856165 0 2133 2 144115188075856166 15 "
                    Case "WARBAND:  Native 1.134"
                        Return " 7 2133 2 144115188075856165 0 2133 2 144115188075856166 15 "
                    Case "WARBAND:  1257 AD 0.95pre10"
                        ' The nine-token native text, except the first token is 12, plus a third
                        ' 2133 2 run for the number ending 167 with value 1.
                        Return " 12 2133 2 144115188075856165 0 2133 2 144115188075856166 15 2133 2 144115188075856167 1 "
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' The number ending 1857509 appears twice here, after 2270 1 and after
                        ' 2105 2. The native 2133 runs follow, and the first token is 10.
                        Return " 10 2270 1 144115188075857509 2105 2 144115188075857509 168 2133 2 144115188075856165 0 2133 2 144115188075856166 15 "
                    Case "WARBAND:  Custom Commander 1.326"
                        ' The number ending 1857077 appears three times: after 2270 1, after 2105
                        ' 2 and at the end of 2340 2 1. None of the native 2133 runs are present.
                        Return " 9 2270 1 144115188075857077 2105 2 144115188075857077 168 2340 2 1 144115188075857077 "
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return " 13 2270 1 144115188075857124 2105 2 144115188075857124 168 2133 2 144115188075856165 0 2133 2 144115188075856166 15 "
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        ' Same layout as the fifth label's form, with its repeated number ending
                        ' 1857086. The string adds 1669 2 648518346341351627 1, and the next label
                        ' returns identical text.
                        Return " 13 2270 1 144115188075857086 2105 2 144115188075857086 168 2340 2 1 144115188075857086 1669 2 648518346341351627 1 "
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return " 13 2270 1 144115188075857086 2105 2 144115188075857086 168 2340 2 1 144115188075857086 1669 2 648518346341351627 1 "
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' Fifteen tokens: 62, then the runs 1 1 A, 1 2 B 0, 1 2 C 0 and 1 1 D. The
                        ' next label matches this one exactly.
                        Return " 62 1 1 936748722493063589 1 2 936748722493063594 0 1 2 936748722493063601 0 1 1 936748722493063602 "
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return " 62 1 1 936748722493063589 1 2 936748722493063594 0 1 2 936748722493063601 0 1 1 936748722493063602 "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        ' Compared with the two labels above, each of A, B, C and D is one higher:
                        ' 589 to 590, 594 to 595, 601 to 602, and 602 to 603.
                        Return " 62 1 1 936748722493063590 1 2 936748722493063595 0 1 2 936748722493063602 0 1 1 936748722493063603 "
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return " 7 2133 2 144115188075856165 0 2133 2 144115188075856166 15 "
                    Case "M&B:  Native 1.011  (default)"
                        ' Five tokens, ending in the bare 2133 that the note after it describes,
                        ' not in a full 2133 run.
                        Return " 8 1 1 936748722493063285 2133 " 'its on gold   8 - set item to 1 if troop is status  1 = health; 2 = wounded; 3 = ?  2133 = this triggers off of gold, you are actually taking this cost of 1 out of the gold field.
                    Case Else : Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every value starts with 10 2147483679 2 and a number near 144115188075856046. Some add a
        ''' 1 1 2 run ending 648518346341351424, and some add 31 2 72057594037927936 0 after that.
        ''' </summary>
        Public ReadOnly Property LordRansomTimer() As String
            Get
                Select Case frmMain.modType
                    '38 Ransom timer (Currently set for 360 days)
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Four tokens. The second label and the second-to-last label return the
                        ' same text.
                        Return " 10 2147483679 2 144115188075856046 " '360 (in days)
                    Case "WARBAND:  Native 1.134"
                        Return " 10 2147483679 2 144115188075856046 " '360
                    Case "WARBAND:  1257 AD 0.95pre10"
                        ' Nine tokens: the four-token base plus 1 1 2 X 648518346341351424. Here X
                        ' ends in 615; the next label uses 618.
                        Return " 10 2147483679 2 144115188075856046 1 1 2 936748722493063615 648518346341351424 " '0.08
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return " 10 2147483679 2 144115188075856046 1 1 2 936748722493063618 648518346341351424 " '0.06
                    Case "WARBAND:  Custom Commander 1.326"
                        ' The only long form whose fourth token ends in 091 rather than 046. It
                        ' carries both extra runs, for thirteen tokens.
                        Return " 10 2147483679 2 144115188075856091 1 1 2 936748722493063612 648518346341351424 31 2 72057594037927936 0 " '300
                    Case "WARBAND:  Diplomacy 3.3.2"
                        ' This label and the four after it return thirteen tokens and differ only
                        ' in X: 613, 614, 616, 629, 629, then 630.
                        Return " 10 2147483679 2 144115188075856046 1 1 2 936748722493063613 648518346341351424 31 2 72057594037927936 0 " '0.07
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return " 10 2147483679 2 144115188075856046 1 1 2 936748722493063614 648518346341351424 31 2 72057594037927936 0 " '0.08
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return " 10 2147483679 2 144115188075856046 1 1 2 936748722493063616 648518346341351424 31 2 72057594037927936 0 " '0.09
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return " 10 2147483679 2 144115188075856046 1 1 2 936748722493063629 648518346341351424 31 2 72057594037927936 0 " '0.168
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return " 10 2147483679 2 144115188075856046 1 1 2 936748722493063629 648518346341351424 31 2 72057594037927936 0 " '0.168
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return " 10 2147483679 2 144115188075856046 1 1 2 936748722493063630 648518346341351424 31 2 72057594037927936 0 " '0.68
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return " 10 2147483679 2 144115188075856046 " '360
                    Case "M&B:  Native 1.011  (default)"
                        ' Four tokens like the native base, but the fourth token ends in 924.
                        Return " 10 2147483679 2 144115188075855924 " '7  = gold   10 = gold 'hmm, 0.7 in c.c.   I can read this line in the C.C. trigger list:   9,31,2,"9309",50000 		 Lord ransom cost - every 4 days 'not sure what order you read these trigger lines but this fits what i have ransom timer at in c.c.   yeah it's ransom timer alright....  
                    Case Else : Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The base is N 6 3 1224979098644774912 648518346341351445 followed by one more number.
        ''' Long forms append 4 0 561 3 1224979098644774912 7 0, and N ranges over 50, 57, 124 and
        ''' 206.
        ''' </summary>
        Public ReadOnly Property FiefIncome() As String
            Get
                Select Case frmMain.modType
                    '39 Fief income
                    Case "WARBAND:  Native 1.143  (default)" '50, 6 3 1224979098644774912 648518346341351445 648518346341351625
                        ' Six tokens. The second label and the second-to-last label return exactly
                        ' this text.
                        Return " 50 6 3 1224979098644774912 648518346341351445 648518346341351625 "
                    Case "WARBAND:  Native 1.134"
                        Return " 50 6 3 1224979098644774912 648518346341351445 648518346341351625 "
                    Case "WARBAND:  1257 AD 0.95pre10" '50 , 6 3 1224979098644774912 648518346341351445 648518346341352074 4 0 561 3 1224979098644774912 7 0
                        Return " 50 6 3 1224979098644774912 648518346341351445 648518346341352074 4 0 561 3 1224979098644774912 7 0 "
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' The only value whose fifth token ends in 447 rather than 445. It starts
                        ' with 206 and carries the seven-token 561 tail.
                        Return " 206 6 3 1224979098644774912 648518346341351447 648518346341351776 4 0 561 3 1224979098644774912 7 0 "
                    Case "WARBAND:  Custom Commander 1.326"
                        Return " 50 6 3 1224979098644774912 648518346341351445 648518346341351625 4 0 561 3 1224979098644774912 7 0 "
                    Case "WARBAND:  Diplomacy 3.3.2"
                        ' This label and the next two return identical thirteen-token text
                        ' starting 124. The three Pendor labels share one text starting 57, with
                        ' its sixth token ending 593.
                        Return " 124 6 3 1224979098644774912 648518346341351445 648518346341351625 4 0 561 3 1224979098644774912 7 0 "
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return " 124 6 3 1224979098644774912 648518346341351445 648518346341351625 4 0 561 3 1224979098644774912 7 0 "
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return " 124 6 3 1224979098644774912 648518346341351445 648518346341351625 4 0 561 3 1224979098644774912 7 0 "
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return " 57 6 3 1224979098644774912 648518346341351445 648518346341351593 4 0 561 3 1224979098644774912 7 0 "
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return " 57 6 3 1224979098644774912 648518346341351445 648518346341351593 4 0 561 3 1224979098644774912 7 0 "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return " 57 6 3 1224979098644774912 648518346341351445 648518346341351593 4 0 561 3 1224979098644774912 7 0 "
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return " 50 6 3 1224979098644774912 648518346341351445 648518346341351625 "
                    Case "M&B:  Native 1.011  (default)" 'disabling
                        Return frmMain.dummyString 'cant disable this on M&B due to script it uses.  then the line is all shiftedup by it's text to the 50 section.  I'd prefer to only disable the 50 condition part.
                    Case Else : Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The base is the seven tokens 50 2147483685 0 32 2 X 0. Long forms append 150 1 X 2172 3
        ''' 1224979098644774912 360287970189639680 2, where X repeats the number already used in the
        ''' base.
        ''' </summary>
        Public ReadOnly Property BookRead() As String
            Get
                Select Case frmMain.modType
                    '40 Read book to lord
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Seven tokens, with X ending 179. The first four labels and the sixth
                        ' label all return this same text.
                        Return " 50 2147483685 0 32 2 144115188075856179 0 "
                    Case "WARBAND:  Native 1.134"
                        Return " 50 2147483685 0 32 2 144115188075856179 0 "
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return " 50 2147483685 0 32 2 144115188075856179 0 "
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return " 50 2147483685 0 32 2 144115188075856179 0 "
                    Case "WARBAND:  Custom Commander 1.326"
                        ' X ends in 235 in both of its places, and the first token is 65. If one
                        ' copy of X is changed, the other copy must be changed too, or the two
                        ' stop matching.
                        Return " 65 2147483685 0 32 2 144115188075856235 0 150 1 144115188075856235 2172 3 1224979098644774912 360287970189639680 2 " '561 changes mult or divisor:  this line is divisor, that line is mult ....     these are what have been "fixed", the updated line.
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return " 50 2147483685 0 32 2 144115188075856179 0 "
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        ' The same fifteen tokens as the three Pendor labels, except that the
                        ' first token is 73 instead of 50. The next label returns the identical
                        ' text.
                        Return " 73 2147483685 0 32 2 144115188075856179 0 150 1 144115188075856179 2172 3 1224979098644774912 360287970189639680 2 "
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return " 73 2147483685 0 32 2 144115188075856179 0 150 1 144115188075856179 2172 3 1224979098644774912 360287970189639680 2 " 'or the same as 2.30?  no changes.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return " 50 2147483685 0 32 2 144115188075856179 0 150 1 144115188075856179 2172 3 1224979098644774912 360287970189639680 2 "
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return " 50 2147483685 0 32 2 144115188075856179 0 150 1 144115188075856179 2172 3 1224979098644774912 360287970189639680 2 "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return " 50 2147483685 0 32 2 144115188075856179 0 150 1 144115188075856179 2172 3 1224979098644774912 360287970189639680 2 "
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        ' This label and the next have no entry here, so they return
                        ' frmMain.dummyString just like an unlisted label.
                        Return frmMain.dummyString
                    Case "M&B:  Native 1.011  (default)" 'doesn't seem to do anything to the lord 30,13,0,4.5,100 male lord 30,13,13,4.5,100 ( former lord 30,13,0,4.5,50 warrior 50,6,3,4.5,100 
                        Return frmMain.dummyString
                    Case Else : Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The base is N 6 3 1224979098644774912 648518346341351445. Long forms add one more number
        ''' and then 521 3 1224979098644774913 1224979098644774912 124, and N is 20 except for the
        ''' three Pendor labels, which use 16.
        ''' </summary>
        Public ReadOnly Property MillProsperity() As String
            Get
                Select Case frmMain.modType
                    '49 Mill prosperity
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Five tokens, shared by the first three labels, the sixth label and the
                        ' second-to-last label.
                        Return " 20 6 3 1224979098644774912 648518346341351445 "
                    Case "WARBAND:  Native 1.134"
                        Return " 20 6 3 1224979098644774912 648518346341351445 "
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return " 20 6 3 1224979098644774912 648518346341351445 "
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Eleven tokens. As in FiefIncome, this label's fifth token ends in 447
                        ' and its extra number ends in 776.
                        Return " 20 6 3 1224979098644774912 648518346341351447 648518346341351776 521 3 1224979098644774913 1224979098644774912 124 "
                    Case "WARBAND:  Custom Commander 1.326"
                        Return " 20 6 3 1224979098644774912 648518346341351445 648518346341351625 521 3 1224979098644774913 1224979098644774912 124 "
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return " 20 6 3 1224979098644774912 648518346341351445 "
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return " 20 6 3 1224979098644774912 648518346341351445 648518346341351625 521 3 1224979098644774913 1224979098644774912 124 "
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return " 20 6 3 1224979098644774912 648518346341351445 648518346341351625 521 3 1224979098644774913 1224979098644774912 124 "
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' Starts with 16 and uses 593 as the extra number, the same number the
                        ' Pendor FiefIncome values hold at that place.
                        Return " 16 6 3 1224979098644774912 648518346341351445 648518346341351593 521 3 1224979098644774913 1224979098644774912 124 "
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return " 16 6 3 1224979098644774912 648518346341351445 648518346341351593 521 3 1224979098644774913 1224979098644774912 124 "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return " 16 6 3 1224979098644774912 648518346341351445 648518346341351593 521 3 1224979098644774913 1224979098644774912 124 "
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return " 20 6 3 1224979098644774912 648518346341351445 "
                    Case "M&B:  Native 1.011  (default)"
                        ' Five tokens like the base, but the final number ends in 443 instead of
                        ' 445.
                        Return " 20 6 3 1224979098644774912 648518346341351443 " 'in C.C.; 164 in native
                    Case Else : Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The base is N 6 3 1224979098644774912 X, and some values add one more number. The long
        ''' forms then append 541 3 1224979098644774912 7 360287970189639680.
        ''' </summary>
        Public ReadOnly Property SchoolRelation() As String
            Get
                Select Case frmMain.modType
                    '50 Town school daily relation bump variable
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Five tokens, with X ending 515. The sixth label and the second-to-last
                        ' label also return this text.
                        Return " 8 6 3 1224979098644774912 648518346341351515 "
                    Case "WARBAND:  Native 1.134"
                        Return " 8 6 3 1224979098644774912 648518346341351515 "
                    Case "WARBAND:  1257 AD 0.95pre10"
                        ' Six tokens: X ends in 712 and the extra number ends in 2074, the same
                        ' extra number as this label's FiefIncome value. The 541 tail is absent.
                        Return " 8 6 3 1224979098644774912 648518346341351712 648518346341352074 "
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Eleven tokens. The extra number ending 776 matches this label's
                        ' FiefIncome and MillProsperity values.
                        Return " 8 6 3 1224979098644774912 648518346341351564 648518346341351776 541 3 1224979098644774912 7 360287970189639680 "
                    Case "WARBAND:  Custom Commander 1.326"
                        Return " 8 6 3 1224979098644774912 648518346341351515 648518346341351625 541 3 1224979098644774912 7 360287970189639680 "
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return " 8 6 3 1224979098644774912 648518346341351515 "
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return " 8 6 3 1224979098644774912 648518346341351515 648518346341351625 541 3 1224979098644774912 7 360287970189639680 "
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return " 8 6 3 1224979098644774912 648518346341351515 648518346341351625 541 3 1224979098644774912 7 360287970189639680 "
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return " 8 6 3 1224979098644774912 648518346341351503 648518346341351593 541 3 1224979098644774912 7 360287970189639680 "
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return " 8 6 3 1224979098644774912 648518346341351503 648518346341351593 541 3 1224979098644774912 7 360287970189639680 "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return " 8 6 3 1224979098644774912 648518346341351503 648518346341351593 541 3 1224979098644774912 7 360287970189639680 "
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return " 8 6 3 1224979098644774912 648518346341351515 "
                    Case "M&B:  Native 1.011  (default)"
                        ' The only value starting with 7 rather than 8. X ends in 501.
                        Return " 7 6 3 1224979098644774912 648518346341351501 "
                    Case Else : Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The base is N 11 1 A 541 3 A 0 15 with A equal to 1224979098644774912. Long forms append
        ''' 131 1 A, so A appears three times in them. N is 62 or 66.
        ''' </summary>
        Public ReadOnly Property FarmerProsperity() As String
            Get
                Select Case frmMain.modType
                    '90 Farmer prosperity
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Nine tokens, shared by the first three labels and the second-to-last
                        ' label.
                        Return " 62 11 1 1224979098644774912 541 3 1224979098644774912 0 15 "
                    Case "WARBAND:  Native 1.134"
                        Return " 62 11 1 1224979098644774912 541 3 1224979098644774912 0 15 "
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return " 62 11 1 1224979098644774912 541 3 1224979098644774912 0 15 "
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Twelve tokens starting 66. The fifth label and the Pendor labels have
                        ' the same twelve tokens but start with 62.
                        Return " 66 11 1 1224979098644774912 541 3 1224979098644774912 0 15 131 1 1224979098644774912 "
                    Case "WARBAND:  Custom Commander 1.326"
                        Return " 62 11 1 1224979098644774912 541 3 1224979098644774912 0 15 131 1 1224979098644774912 "
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return " 66 11 1 1224979098644774912 541 3 1224979098644774912 0 15 131 1 1224979098644774912 "
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return " 66 11 1 1224979098644774912 541 3 1224979098644774912 0 15 131 1 1224979098644774912 "
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return " 66 11 1 1224979098644774912 541 3 1224979098644774912 0 15 131 1 1224979098644774912 "
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return " 62 11 1 1224979098644774912 541 3 1224979098644774912 0 15 131 1 1224979098644774912 "
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return " 62 11 1 1224979098644774912 541 3 1224979098644774912 0 15 131 1 1224979098644774912 "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return " 62 11 1 1224979098644774912 541 3 1224979098644774912 0 15 131 1 1224979098644774912 "
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return " 62 11 1 1224979098644774912 541 3 1224979098644774912 0 15 "
                    Case "M&B:  Native 1.011  (default)"
                        ' Starts with 66 like the long forms, yet it is only the nine-token base,
                        ' without the 131 tail.
                        Return " 66 11 1 1224979098644774912 541 3 1224979098644774912 0 15 "
                    Case Else : Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every value has ten tokens: N 2133 2 1224979098644774912 0 6 3 1224979098644774913 B C.
        ''' Only N, B and C vary between labels.
        ''' </summary>
        Public ReadOnly Property TournamentFrequency() As String
            Get
                Select Case frmMain.modType
                    '91 Frequency/spacing of random tournaments
                    Case "WARBAND:  Native 1.143  (default)"
                        ' N is 102, B ends in 445 and C ends in 467. Seven labels return this
                        ' exact text.
                        Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351467 "
                    Case "WARBAND:  Native 1.134"
                        Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351467 "
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351540 "
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351447 648518346341351489 "
                    Case "WARBAND:  Custom Commander 1.326"
                        Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351467 "
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351467 "
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351467 "
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351467 "
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' The three Pendor labels use N 130 and C ending 463. B stays at the
                        ' common 445.
                        Return " 130 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351463 "
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return " 130 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351463 "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return " 130 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351463 "
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351467 "
                    Case "M&B:  Native 1.011  (default)"
                        ' N is 95, and both B and C differ from the rest: 443 and 461.
                        Return " 95 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351443 648518346341351461 "
                    Case Else : Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Three tokens, 1 1 X, for each listed label. X ends in 421 for most labels, 423 or 422
        ''' for two, and 311 for the last.
        ''' </summary>
        Public ReadOnly Property FactionColorSaveCompat() As String 'This line sets the faction and player colors to a compatible value for saving purposes (the native mount&blade and warband engine don't recognize all forms of coloration correctly).
            Get
                Select Case frmMain.modType
                    '-- Set coloration to 8421504 (accepted color format by the engine)
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Identical text for every label except the fourth, the sixth and the
                        ' last.
                        Return " 1 1 936748722493063421 "
                    Case "WARBAND:  Native 1.134"
                        Return " 1 1 936748722493063421 "
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return " 1 1 936748722493063421 "
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return " 1 1 936748722493063423 "
                    Case "WARBAND:  Custom Commander 1.326"
                        Return " 1 1 936748722493063421 "
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return " 1 1 936748722493063422 "
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return " 1 1 936748722493063421 "
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return " 1 1 936748722493063421 "
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return " 1 1 936748722493063421 "
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return " 1 1 936748722493063421 "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return " 1 1 936748722493063421 "
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return " 1 1 936748722493063421 "
                    Case "M&B:  Native 1.011  (default)"
                        Return " 1 1 936748722493063311 "
                    Case Else : Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Seven tokens, N 2320 2 51 X 4 0, for the Warband labels; the last two labels use a
        ''' six-token form instead. X varies by label, and N is 107 or 100.
        ''' </summary>
        Public ReadOnly Property CompanionManagement() As String 'setup for easy, hut'd, 20X more xp.
            Get
                Select Case frmMain.modType
                    '-- Modify Companion Training to be substantially faster / more XP, base off a 500meter ! upgrade model.
                    Case "WARBAND:  Native 1.143  (default)"
                        ' X ends in 6385 here. The second and sixth labels share it, while the
                        ' fifth label's X ends in 6383.
                        Return " 107 2320 2 51 216172782113786385 4 0 "
                    Case "WARBAND:  Native 1.134"
                        Return " 107 2320 2 51 216172782113786385 4 0 "
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return " 107 2320 2 51 216172782113786441 4 0 "
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return " 107 2320 2 51 216172782113786843 4 0 "
                    Case "WARBAND:  Custom Commander 1.326"
                        Return " 107 2320 2 51 216172782113786383 4 0 "
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return " 107 2320 2 51 216172782113786385 4 0 "
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return " 107 2320 2 51 216172782113786423 4 0 "
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return " 107 2320 2 51 216172782113786423 4 0 "
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' The three Pendor labels use N 100 and X ending 7998; the other 2320
                        ' forms use 107.
                        Return " 100 2320 2 51 216172782113787998 4 0 "
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return " 100 2320 2 51 216172782113787998 4 0 "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return " 100 2320 2 51 216172782113787998 4 0 "
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        ' Six tokens with a different layout, 46 4 0 32 2 Y. The last label has
                        ' the same layout, with Y ending 884 instead of 891.
                        Return " 46 4 0 32 2 144115188075855891 "
                    Case "M&B:  Native 1.011  (default)"
                        Return " 46 4 0 32 2 144115188075855884 "
                    Case Else : Return frmMain.dummyString
                End Select
            End Get
        End Property
    End Structure

    ''' <summary>
    ''' Four properties built on the same Select Case pattern. Every string they return starts with
    ''' 0, then two spaces, then a count, followed by 1492 1 100 1490 1 150.
    ''' </summary>
    Public Structure _Triggers
        Private filler As Boolean 'Placeholder since a Structure needs at least one instance field.
        ''' <summary>
        ''' Fourteen tokens, or fifteen with a trailing 700. After the 0 and the count, the run 1492
        ''' 1 100 appears twice around 1490 1 150, then 1493 2 X.
        ''' </summary>
        Public ReadOnly Property MerchantGoods() As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Count 33, X ending 1836, no 700. The second, sixth and second-to-last
                        ' labels return the same text.
                        Return " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 "
                    Case "WARBAND:  Native 1.134"
                        Return " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 "
                    Case "WARBAND:  1257 AD 0.95pre10"
                        ' Besides X ending 1796, this value differs from the native text only in
                        ' the trailing 700. Most later labels carry that 700 as well.
                        Return " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711796 700 "
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711837 700 "
                    Case "WARBAND:  Custom Commander 1.326"
                        Return " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711840 700 "
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 "
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 700 "
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        ' The eighth label has no merchant entry in any of the four properties, so
                        ' all four return frmMain.dummyString for it.
                        Return frmMain.dummyString
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' The three Pendor labels use count 35; the last label uses 31 and the
                        ' rest use 33.
                        Return " 0  35 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 700 "
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return " 0  35 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 700 "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return " 0  35 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 700 "
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 "
                    Case "M&B:  Native 1.011  (default)"
                        Return " 0  31 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711829 "
                    Case Else : Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Native form: 0, count, the shared 1490 run, then 6 3 72057594037927938 and one or two
        ''' further numbers. The Pendor labels use a 1539 3 form ending 300 instead.
        ''' </summary>
        Public ReadOnly Property MerchantArmor() As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Twelve tokens, count 17, one final number ending 0236. The second, sixth
                        ' and second-to-last labels repeat this text.
                        Return " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640236 "
                    Case "WARBAND:  Native 1.134"
                        Return " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640236 "
                    Case "WARBAND:  1257 AD 0.95pre10"
                        ' Thirteen tokens with a pair of numbers. The upper one, ending 1523, is
                        ' the same number this label's MerchantWeapons value starts its pair with.
                        Return " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189641428 360287970189641523 "
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640485 360287970189640527 "
                    Case "WARBAND:  Custom Commander 1.326"
                        Return " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640285 360287970189640307 "
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640236 "
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640237 360287970189640259 "
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return frmMain.dummyString
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' Count 42, and 1539 3 replaces 6 3 72057594037927938. The pair is written
                        ' higher number first (…640584, then …639887) and is followed by 300.
                        Return " 0  42 1492 1 100 1490 1 150 1539 3 360287970189640584 360287970189639887 300 "
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return " 0  42 1492 1 100 1490 1 150 1539 3 360287970189640584 360287970189639887 300 "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return " 0  42 1492 1 100 1490 1 150 1539 3 360287970189640584 360287970189639887 300 "
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640236 "
                    Case "M&B:  Native 1.011  (default)"
                        Return " 0  14 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640068 "
                    Case Else : Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Same layout as the native armour form, with count 22 (19 for the last label). For the
        ''' third, fourth, fifth and seventh labels, the lower number of the pair equals the upper
        ''' number in MerchantArmor.
        ''' </summary>
        Public ReadOnly Property MerchantWeapons() As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Twelve tokens, single final number ending 0258, shared by the second,
                        ' sixth and second-to-last labels.
                        Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640258 "
                    Case "WARBAND:  Native 1.134"
                        Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640258 "
                    Case "WARBAND:  1257 AD 0.95pre10"
                        ' The pair is …641523 to …641618. The first number matches the upper
                        ' number of this label's MerchantArmor pair.
                        Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189641523 360287970189641618 "
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640527 360287970189640569 "
                    Case "WARBAND:  Custom Commander 1.326"
                        Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640307 360287970189640329 "
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640258 "
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640259 360287970189640281 "
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return frmMain.dummyString
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' The three Pendor labels use the 6 3 72057594037927938 layout here, even
                        ' though their MerchantArmor values use the 1539 form.
                        Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640350 360287970189640368 "
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640350 360287970189640368 "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640350 360287970189640368 "
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640258 "
                    Case "M&B:  Native 1.011  (default)"
                        Return " 0  19 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640086 "
                    Case Else : Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Same layout as the weapons form, but with 1224979098644774912 where the others have
        ''' 72057594037927938. The count is 14, or 11 for the last label.
        ''' </summary>
        Public ReadOnly Property MerchantHorses() As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Twelve tokens with the single number ending 0325. The second, sixth and
                        ' second-to-last labels share this text.
                        Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640325 "
                    Case "WARBAND:  Native 1.134"
                        Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640325 "
                    Case "WARBAND:  1257 AD 0.95pre10"
                        ' The pair here, …641809 to …641904, does not continue on from this
                        ' label's weapons pair, which ends at …641618.
                        Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189641809 360287970189641904 "
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640654 360287970189640696 "
                    Case "WARBAND:  Custom Commander 1.326"
                        Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640374 360287970189640396 "
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640325 "
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640326 360287970189640348 "
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return frmMain.dummyString
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640406 360287970189640424 "
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640406 360287970189640424 "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640406 360287970189640424 "
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640325 "
                    Case "M&B:  Native 1.011  (default)"
                        ' Count 11 and the single number ending 0141, the lowest in this property.
                        Return " 0  11 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640141 " 'How was this not a basic buy goods or armor.....
                    Case Else : Return frmMain.dummyString
                End Select
            End Get
        End Property
    End Structure

End Class

End Namespace
