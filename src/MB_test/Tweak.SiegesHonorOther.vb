' Looks up fixed integers for siege and honor settings from the mod label currently held in
' frmMain.modType, with one read-only property per setting. Each getter reads frmMain.modType
' again on every access and caches nothing, so its result follows the current selection. The label
' is matched exactly as written, including its double spaces, against one Select Case list per
' property. A label not on the list falls out of the Select, and the getter then returns Integer's
' default of 0. In _HonorOther, most properties sit next to a public String field with the same
' stem, and four String fields at its end have no numeric partner.
Imports System.Math
Imports Microsoft.Win32
Imports Microsoft.VisualBasic
Imports System.Security

Namespace MB_test
Partial Public Class Tweak

#Region "  Structs  "

    Partial Public Structure _Sieges
        ''' <summary>
        ''' Every listed label yields 30, so the selected mod never changes this value; only an
        ''' unlisted label gives something else, namely 0.
        ''' </summary>
        Public ReadOnly Property SiegeTowerMultiplierTextField As Integer
            Get
                ' The same thirteen labels appear in every getter in this file, so adding a mod
                ' means adding a Case to each property, or that property silently returns 0 for
                ' it.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 30
                    Case "WARBAND:  Native 1.134" : Return 30
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 30
                    Case "WARBAND:  Brytenwalda 1.332" : Return 30
                    Case "WARBAND:  Custom Commander 1.326" : Return 30
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 30
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 30
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 30
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 30
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 30
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 30
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 30
                    Case "M&B:  Native 1.011  (default)" : Return 30
                End Select
            End Get
        End Property
        ''' <summary>
        ''' All listed labels give 237 except the last, which gives 240; for example, changing
        ''' modType from the first label to the last moves the result from 237 to 240.
        ''' </summary>
        Public ReadOnly Property SiegeTowerSpeedMultiplierField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 237
                    Case "WARBAND:  Native 1.134" : Return 237
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 237
                    Case "WARBAND:  Brytenwalda 1.332" : Return 237
                    Case "WARBAND:  Custom Commander 1.326" : Return 237
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 237
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 237
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 237
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 237
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 237
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 237
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 237
                    ' Omitting this Case would not raise an error; the getter would just fall
                    ' through to 0 for that label.
                    Case "M&B:  Native 1.011  (default)" : Return 240
                End Select
            End Get
        End Property
    End Structure

    Partial Public Structure _HonorOther
        ''' <summary>
        ''' Because _HonorOther is a Structure, assigning it to another variable copies this String
        ''' along with the other fields, and nothing in this structure reads or writes it.
        ''' </summary>
        Public AbandonCauseOfPretender As String
        ''' <summary>
        ''' The common value is 140, with three exceptions: the third label gives 136, the eleventh
        ''' gives 146 and the last gives 115.
        ''' </summary>
        Public ReadOnly Property AbandonCauseOfPretenderField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 140
                    Case "WARBAND:  Native 1.134" : Return 140
                    ' This third label is 4 below the common value here (136 against 140), and the
                    ' same offset of 4 recurs in AttackNoProvocationField, BreakTruceField and
                    ' DeclareWarField.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 136
                    Case "WARBAND:  Brytenwalda 1.332" : Return 140
                    Case "WARBAND:  Custom Commander 1.326" : Return 140
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 140
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 140
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 140
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 140
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 140
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 146
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 140
                    ' The last label has the lowest value in this getter, 25 below the common 140.
                    Case "M&B:  Native 1.011  (default)" : Return 115
                End Select
            End Get
        End Property
        Public AllowDefeatedLordFree As String
        ''' <summary>
        ''' Every listed label gives 16, so the result does not depend on the mod unless the label
        ''' is missing, in which case it is 0.
        ''' </summary>
        Public ReadOnly Property AllowDefeatedLordFreeField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 16
                    Case "M&B:  Native 1.011  (default)" : Return 16
                End Select
            End Get
        End Property
        Public AllowPrisonerLordFree As String
        ''' <summary>
        ''' This getter has the same table as AllowDefeatedLordFreeField, 16 for every listed label,
        ''' so editing one does not update the other.
        ''' </summary>
        Public ReadOnly Property AllowPrisonerLordFreeField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 16
                    Case "M&B:  Native 1.011  (default)" : Return 16
                End Select
            End Get
        End Property
        Public AttackNoProvocation As String
        ''' <summary>
        ''' The common value is 51; the third label gives 47 and the last gives -1, the only
        ''' negative result besides those in BreakTruceField and DeclareWarField.
        ''' </summary>
        Public ReadOnly Property AttackNoProvocationField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 51
                    Case "WARBAND:  Native 1.134" : Return 51
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 47
                    Case "WARBAND:  Brytenwalda 1.332" : Return 51
                    Case "WARBAND:  Custom Commander 1.326" : Return 51
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 51
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 51
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 51
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 51
                    ' -1 is distinct from the 0 returned for an unlisted label, so a caller can
                    ' tell this listed case apart from an unknown mod.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        Public BreakTruce As String
        ''' <summary>
        ''' The common value is 105; the third label gives 101 (105 minus 4) and the last gives -1.
        ''' </summary>
        Public ReadOnly Property BreakTruceField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 105
                    Case "WARBAND:  Native 1.134" : Return 105
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 101
                    Case "WARBAND:  Brytenwalda 1.332" : Return 105
                    Case "WARBAND:  Custom Commander 1.326" : Return 105
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 105
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 105
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 105
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 105
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        Public ConfirmRansomDemand As String
        ''' <summary>
        ''' The common value is 16, but the last label returns 0, which matches the fall-through
        ''' default, so a caller cannot tell it apart from an unlisted label by the number alone.
        ''' </summary>
        Public ReadOnly Property ConfirmRansomDemandField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 16
                    Case "M&B:  Native 1.011  (default)" : Return 0
                End Select
            End Get
        End Property
        Public DeclareWar As String
        ''' <summary>
        ''' The common value is 87; the third label gives 83 (87 minus 4) and the last gives -1, so
        ''' the same three-way pattern holds here as in BreakTruceField.
        ''' </summary>
        Public ReadOnly Property DeclareWarField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 87
                    Case "WARBAND:  Native 1.134" : Return 87
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 83
                    Case "WARBAND:  Brytenwalda 1.332" : Return 87
                    Case "WARBAND:  Custom Commander 1.326" : Return 87
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 87
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 87
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 87
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 87
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 87
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 87
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 87
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' These four String fields have no paired numeric property in this structure; in a new
        ''' structure value they start as Nothing, and nothing here assigns them.
        ''' </summary>
        Public IgnoreProvocation As String
        Public MakePeace As String
        Public RejectRansom As String
        ''' <summary>
        ''' Since all fields here are public and mutable, code holding a copy of the structure can
        ''' change them without affecting other copies.
        ''' </summary>
        Public SelectNobleBackground As String
    End Structure

#End Region  '  Structs

End Class
End Namespace
