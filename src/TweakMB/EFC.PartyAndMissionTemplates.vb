' Returns fixed integers for a set of text labels, one table per read-only property, keyed on the
' value of frmMain.modType. Each getter reads that label on every access and compares it against a
' list of literal labels using whole-string equality. It returns the integer paired with the label
' that matches. Nothing is cached and no instance state is used, so a change to frmMain.modType
' shows up on the next read. A label matching none of the listed strings leaves a getter without a
' Return, which in Visual Basic yields the Integer default of 0, distinct from both 15/18/21/32
' and -1.
Namespace TweakMB
Partial Public Class EFC
    Partial Public Structure _Party_Templates
        ''' <summary>
        ''' Visual Basic requires a structure to declare at least one instance variable or event,
        ''' and properties do not count, so this field lets the structure compile; no member shown
        ''' reads it.
        ''' </summary>
        Private filler As Boolean
        ''' <summary>
        ''' Returns 15 for every listed label except the four Prophesy of Pendor labels, which give
        ''' -1; an unlisted label gives 0.
        ''' </summary>
        Public ReadOnly Property pt_looters As Integer
            Get
                ' Copied once into a local, so every comparison below tests one snapshot of the
                ' label rather than rereading the shared value.
                Dim type As String = frmMain.modType
                ' Matching is exact: the two spaces after the colon and before "(default)" must
                ' appear in the label character for character, or it falls through to the default
                ' 0.
                If type = "WARBAND:  Native 1.143  (default)" Then Return 15
                If type = "WARBAND:  Native 1.134" Then Return 15
                If type = "WARBAND:  1257 AD 0.95pre10" Then Return 15
                If type = "WARBAND:  Brytenwalda 1.332" Then Return 15
                If type = "WARBAND:  Brytenwalda 1.335" Then Return 15
                If type = "WARBAND:  Brytenwalda 1.36" Then Return 15
                If type = "WARBAND:  Custom Commander 1.326" Then Return 15
                If type = "WARBAND:  Diplomacy 3.3.2" Then Return 15
                If type = "WARBAND:  Floris Mod Pack 2.30" Then Return 15
                If type = "WARBAND:  Floris Mod Pack 2.40" Then Return 15
                ' -1 is the only negative result, so callers can tell these labels apart both from
                ' the shared value 15 and from the 0 returned for an unlisted label.
                If type = "WARBAND:  Prophesy of Pendor 3.204" Then Return -1
                If type = "WARBAND:  Prophesy of Pendor 3.205" Then Return -1
                If type = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return -1
                If type = "WARBAND:  Prophesy of Pendor 3.41" Then Return -1

                ' WF&S and M&B labels carry their own prefixes, so a Warband label with the same
                ' version text never matches these lines.
                If type = "WF&S:  Native 1.143  (default)" Then Return 15
                If type = "WF&S:  Native 1.138 - 1.139" Then Return 15

                ' Final check; with no Else branch, a label that misses it leaves the getter
                ' without a Return value.
                If type = "M&B:  Native 1.011  (default)" Then Return 15
            End Get

        End Property
        ''' <summary>
        ''' Same table as pt_looters: 15 for all listed labels except the Prophesy of Pendor ones,
        ''' which give -1.
        ''' </summary>
        Public ReadOnly Property pt_manhunters As Integer
            Get
                Dim type As String = frmMain.modType
                If type = "WARBAND:  Native 1.143  (default)" Then Return 15
                If type = "WARBAND:  Native 1.134" Then Return 15
                If type = "WARBAND:  1257 AD 0.95pre10" Then Return 15
                If type = "WARBAND:  Brytenwalda 1.332" Then Return 15
                If type = "WARBAND:  Brytenwalda 1.335" Then Return 15
                If type = "WARBAND:  Brytenwalda 1.36" Then Return 15
                If type = "WARBAND:  Custom Commander 1.326" Then Return 15
                If type = "WARBAND:  Diplomacy 3.3.2" Then Return 15
                If type = "WARBAND:  Floris Mod Pack 2.30" Then Return 15
                If type = "WARBAND:  Floris Mod Pack 2.40" Then Return 15
                If type = "WARBAND:  Prophesy of Pendor 3.204" Then Return -1
                If type = "WARBAND:  Prophesy of Pendor 3.205" Then Return -1
                If type = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return -1
                If type = "WARBAND:  Prophesy of Pendor 3.41" Then Return -1

                If type = "WF&S:  Native 1.143  (default)" Then Return 15
                If type = "WF&S:  Native 1.138 - 1.139" Then Return 15

                If type = "M&B:  Native 1.011  (default)" Then Return 15
            End Get
        End Property
        ''' <summary>
        ''' Differs from the two properties above only for the three Brytenwalda labels; for example
        ''' "WARBAND:  Brytenwalda 1.36" returns 18 while "WARBAND:  Diplomacy 3.3.2" returns 15.
        ''' </summary>
        Public ReadOnly Property pt_steppe_bandits As Integer
            Get
                Dim type As String = frmMain.modType
                If type = "WARBAND:  Native 1.143  (default)" Then Return 15
                If type = "WARBAND:  Native 1.134" Then Return 15
                If type = "WARBAND:  1257 AD 0.95pre10" Then Return 15
                If type = "WARBAND:  Brytenwalda 1.332" Then Return 18
                If type = "WARBAND:  Brytenwalda 1.335" Then Return 18
                If type = "WARBAND:  Brytenwalda 1.36" Then Return 18
                If type = "WARBAND:  Custom Commander 1.326" Then Return 15
                If type = "WARBAND:  Diplomacy 3.3.2" Then Return 15
                If type = "WARBAND:  Floris Mod Pack 2.30" Then Return 15
                If type = "WARBAND:  Floris Mod Pack 2.40" Then Return 15
                If type = "WARBAND:  Prophesy of Pendor 3.204" Then Return -1
                If type = "WARBAND:  Prophesy of Pendor 3.205" Then Return -1
                If type = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return -1
                If type = "WARBAND:  Prophesy of Pendor 3.41" Then Return -1

                If type = "WF&S:  Native 1.143  (default)" Then Return 15
                If type = "WF&S:  Native 1.138 - 1.139" Then Return 15

                If type = "M&B:  Native 1.011  (default)" Then Return 15
            End Get
        End Property
        ''' <summary>
        ''' Brytenwalda labels return 21 here rather than the 18 of the steppe and mountain
        ''' properties; all other labels follow the pt_looters table.
        ''' </summary>
        Public ReadOnly Property pt_forest_bandits As Integer
            Get
                Dim type As String = frmMain.modType

                'NATIVE
                If type = "WARBAND:  Native 1.143  (default)" Then Return 15
                If type = "WARBAND:  Native 1.134" Then Return 15

                'MODDED
                If type = "WARBAND:  1257 AD 0.95pre10" Then Return 15
                If type = "WARBAND:  Brytenwalda 1.332" Then Return 21
                If type = "WARBAND:  Brytenwalda 1.335" Then Return 21
                If type = "WARBAND:  Brytenwalda 1.36" Then Return 21
                If type = "WARBAND:  Custom Commander 1.326" Then Return 15
                If type = "WARBAND:  Diplomacy 3.3.2" Then Return 15
                If type = "WARBAND:  Floris Mod Pack 2.30" Then Return 15
                If type = "WARBAND:  Floris Mod Pack 2.40" Then Return 15
                If type = "WARBAND:  Prophesy of Pendor 3.204" Then Return -1
                If type = "WARBAND:  Prophesy of Pendor 3.205" Then Return -1
                If type = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return -1
                If type = "WARBAND:  Prophesy of Pendor 3.41" Then Return -1

                'WF&S
                If type = "WF&S:  Native 1.143  (default)" Then Return 15
                If type = "WF&S:  Native 1.138 - 1.139" Then Return 15

                'M&B
                If type = "M&B:  Native 1.011  (default)" Then Return 15
            End Get
        End Property
        ''' <summary>
        ''' Gives the same result as pt_steppe_bandits for every listed label: 18 for Brytenwalda,
        ''' -1 for Prophesy of Pendor, 15 for the rest. The two tables are separate code, so editing
        ''' one does not change the other.
        ''' </summary>
        Public ReadOnly Property pt_mountain_bandits As Integer
            Get
                Dim type As String = frmMain.modType

                'NATIVE
                If type = "WARBAND:  Native 1.143  (default)" Then Return 15
                If type = "WARBAND:  Native 1.134" Then Return 15

                'MODDED
                If type = "WARBAND:  1257 AD 0.95pre10" Then Return 15
                If type = "WARBAND:  Brytenwalda 1.332" Then Return 18
                If type = "WARBAND:  Brytenwalda 1.335" Then Return 18
                If type = "WARBAND:  Brytenwalda 1.36" Then Return 18
                If type = "WARBAND:  Custom Commander 1.326" Then Return 15
                If type = "WARBAND:  Diplomacy 3.3.2" Then Return 15
                If type = "WARBAND:  Floris Mod Pack 2.30" Then Return 15
                If type = "WARBAND:  Floris Mod Pack 2.40" Then Return 15
                If type = "WARBAND:  Prophesy of Pendor 3.204" Then Return -1
                If type = "WARBAND:  Prophesy of Pendor 3.205" Then Return -1
                If type = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return -1
                If type = "WARBAND:  Prophesy of Pendor 3.41" Then Return -1

                'WF&S
                If type = "WF&S:  Native 1.143  (default)" Then Return 15
                If type = "WF&S:  Native 1.138 - 1.139" Then Return 15

                'M&B
                If type = "M&B:  Native 1.011  (default)" Then Return 15
            End Get
        End Property
    End Structure
    Partial Public Structure _Mission_Templates
        ''' <summary>
        ''' Returns 32 for all listed labels except "WARBAND:  Custom Commander 1.326", which gives
        ''' -1. Here the Prophesy of Pendor labels get 32, unlike in every party template property.
        ''' </summary>
        Public ReadOnly Property mst_village_raid As Integer
            Get
                Dim type As String = frmMain.modType

                'NATIVE
                If type = "WARBAND:  Native 1.143  (default)" Then Return 32
                If type = "WARBAND:  Native 1.134" Then Return 32

                'MODDED
                If type = "WARBAND:  1257 AD 0.95pre10" Then Return 32
                If type = "WARBAND:  Brytenwalda 1.332" Then Return 32
                If type = "WARBAND:  Brytenwalda 1.335" Then Return 32
                If type = "WARBAND:  Brytenwalda 1.36" Then Return 32
                ' The only label in this structure that returns -1.
                If type = "WARBAND:  Custom Commander 1.326" Then Return -1
                If type = "WARBAND:  Diplomacy 3.3.2" Then Return 32
                If type = "WARBAND:  Floris Mod Pack 2.30" Then Return 32
                If type = "WARBAND:  Floris Mod Pack 2.40" Then Return 32
                If type = "WARBAND:  Prophesy of Pendor 3.204" Then Return 32
                If type = "WARBAND:  Prophesy of Pendor 3.205" Then Return 32
                If type = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 32
                If type = "WARBAND:  Prophesy of Pendor 3.41" Then Return 32

                'WF&S
                If type = "WF&S:  Native 1.143  (default)" Then Return 32
                If type = "WF&S:  Native 1.138 - 1.139" Then Return 32

                'M&B
                If type = "M&B:  Native 1.011  (default)" Then Return 32
            End Get
        End Property
        ''' <summary>
        ''' Returns the same value as mst_village_raid for every label: 32 for listed ones, -1 for
        ''' Custom Commander, and 0 for an unlisted label.
        ''' </summary>
        Public ReadOnly Property mst_village_raid_2 As Integer
            Get
                ' Read fresh on each access, as in every getter here, so results follow the
                ' current value of the shared label.
                Dim type As String = frmMain.modType
                'NATIVE
                If type = "WARBAND:  Native 1.143  (default)" Then Return 32
                If type = "WARBAND:  Native 1.134" Then Return 32

                'MODDED
                If type = "WARBAND:  1257 AD 0.95pre10" Then Return 32
                If type = "WARBAND:  Brytenwalda 1.332" Then Return 32
                If type = "WARBAND:  Brytenwalda 1.335" Then Return 32
                If type = "WARBAND:  Brytenwalda 1.36" Then Return 32
                If type = "WARBAND:  Custom Commander 1.326" Then Return -1
                If type = "WARBAND:  Diplomacy 3.3.2" Then Return 32
                If type = "WARBAND:  Floris Mod Pack 2.30" Then Return 32
                If type = "WARBAND:  Floris Mod Pack 2.40" Then Return 32
                If type = "WARBAND:  Prophesy of Pendor 3.204" Then Return 32
                If type = "WARBAND:  Prophesy of Pendor 3.205" Then Return 32
                If type = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 32
                If type = "WARBAND:  Prophesy of Pendor 3.41" Then Return 32

                'WF&S
                If type = "WF&S:  Native 1.143  (default)" Then Return 32
                ' The two WF&S labels differ only in version text, and each needs its own line
                ' because matching compares whole strings, not prefixes.
                If type = "WF&S:  Native 1.138 - 1.139" Then Return 32

                'M&B
                If type = "M&B:  Native 1.011  (default)" Then Return 32
            End Get
        End Property
    End Structure
End Class
End Namespace
