' Provides read-only integer constants that depend on which game and mod the user has selected,
' grouped into one structure holding a single divisor value and another holding six building cost
' values. Each property getter reads My.Forms.frmMain.modType at the moment it is called and
' matches it with Select Case against the same fixed list of seventeen label strings. Because
' nothing is cached, a change of selection on the main form takes effect on the next read. No
' property has a setter or stored state. A label that matches no Case leaves the Select block
' without a Return, so the getter yields Integer's default value, 0.
Namespace TweakMB
Partial Public Class Tweak
#Region "Structure _VillageImprovementBuildTimes"
    Partial Public Structure _VillageImprovementBuildTimes

#Region "Buildings' Quick-Index:"
        ''' <summary>
        ''' Returns 84 for the four Prophesy of Pendor labels and 50 for the other thirteen listed
        ''' labels. For example, with modType set to "WARBAND:  Diplomacy 3.3.2" the getter returns
        ''' 50. An unlisted label gives 0 instead of either value.
        ''' </summary>
        Public ReadOnly Property EngiNumDividerField As Integer
            Get
                ' The comparison is exact string equality, so each label must match
                ' frmMain.modType character for character, including the two spaces after the
                ' colon and before "(default)". A label that differs only in spacing falls through
                ' and yields 0. My.Forms.frmMain refers to the form's default instance, which
                ' Visual Basic creates on first access if it does not exist yet.
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 50
                    Case "WARBAND:  Native 1.134"
                        Return 50
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 50
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 50
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 50
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 50
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 50
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 50
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 50
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 50

                    ' The Prophesy of Pendor group is the only one in this property that returns
                    ' 84 instead of 50.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 84
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 84
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 84
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 84

                    ' The WF&S and M&B labels share the 50 used by the Warband group, so only the
                    ' Pendor entries differ.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 50
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 50
                    Case "M&B:  Native 1.011  (default)"
                        Return 50

                End Select
            End Get
        End Property

#End Region

    End Structure
#End Region

#Region "Structure _ImprovementBuildingsWFS"

    Partial Public Structure _ImprovementBuildingsWFS

        Private filler As Boolean

#Region "Property ArmoryCost:"

        ''' <summary>
        ''' Of the seventeen labels, only "WF&amp;S:  Native 1.143  (default)" yields a non-negative
        ''' value, 488. Every other listed label returns -1, and an unlisted label returns 0, so a
        ''' caller can tell a recognised mod without this value (-1) from an unrecognised label (0).
        ''' The five cost properties after this one use the same layout with different numbers.
        ''' </summary>
        Public ReadOnly Property ArmoryCostField() As Integer
            Get
                ' modType is read once per call, and the getter returns from the first matching
                ' Case. Because all seventeen labels are distinct, the order of the Cases does not
                ' change the result.
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return -1
                    Case "WARBAND:  Native 1.134"
                        Return -1
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326"
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return -1

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return -1

                    ' This is 488, and the later properties return 493, 498, 503, 508 and 513 for
                    ' the same label, each five greater than the one before in file order.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 488
                    Case "WF&S:  Native 1.138 - 1.139"
                        ' The older WF&S release shares -1 with the Warband and M&B labels. The
                        ' single WF&S 1.143 label is therefore the only case that the cost
                        ' properties treat differently.
                        Return -1
                    Case "M&B:  Native 1.011  (default)"
                        Return -1

                End Select
            End Get
        End Property
#End Region

#Region "Property WaterSupplyCost:"

        ''' <summary>
        ''' Same pattern as ArmoryCostField: 493 for WF&amp;S Native 1.143, -1 for the other sixteen
        ''' listed labels, and 0 for anything else.
        ''' </summary>
        Public ReadOnly Property WaterSupplyCostField() As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return -1
                    Case "WARBAND:  Native 1.134"
                        Return -1
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326"
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return -1

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return -1

                    Case "WF&S:  Native 1.143  (default)"
                        Return 493
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return -1
                    Case "M&B:  Native 1.011  (default)"
                        Return -1

                End Select
            End Get
        End Property
#End Region

#Region "Property AcademyCost:"

        ''' <summary>
        ''' Follows the same scheme, with 498 for the WF&amp;S 1.143 label and -1 for every other
        ''' listed label.
        ''' </summary>
        Public ReadOnly Property AcademyCostField() As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return -1
                    Case "WARBAND:  Native 1.134"
                        Return -1
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326"
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return -1

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return -1

                    Case "WF&S:  Native 1.143  (default)"
                        Return 498
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return -1
                    Case "M&B:  Native 1.011  (default)"
                        Return -1

                End Select
            End Get
        End Property
#End Region

#Region "Property MerchantGuildCost:"

        ''' <summary>
        ''' Returns 503 for the WF&amp;S 1.143 label and -1 for the remaining listed labels.
        ''' </summary>
        Public ReadOnly Property MerchantGuildCostField() As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return -1
                    Case "WARBAND:  Native 1.134"
                        Return -1
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326"
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return -1

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return -1

                    Case "WF&S:  Native 1.143  (default)"
                        Return 503
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return -1
                    Case "M&B:  Native 1.011  (default)"
                        Return -1

                End Select
            End Get
        End Property
#End Region

#Region "Property FortificationsCost:"

        ''' <summary>
        ''' Returns 508 for the WF&amp;S 1.143 label, five more than MerchantGuildCostField, and -1
        ''' for the other listed labels.
        ''' </summary>
        Public ReadOnly Property FortificationsCostField() As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return -1
                    Case "WARBAND:  Native 1.134"
                        Return -1
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326"
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return -1

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return -1

                    Case "WF&S:  Native 1.143  (default)"
                        Return 508
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return -1
                    Case "M&B:  Native 1.011  (default)"
                        Return -1

                End Select
            End Get
        End Property
#End Region

#Region "Property SafeHouseCost:"

        ''' <summary>
        ''' Last of the six cost properties. It returns 513 for the WF&amp;S 1.143 label, the
        ''' largest of the six, -1 for the other listed labels, and 0 if modType matches none.
        ''' </summary>
        Public ReadOnly Property SafeHouseCostField() As Integer

            Get

                ' The Select Case is repeated in every getter. Adding a new mod label therefore
                ' means adding a Case to all seven properties in this file, and any property left
                ' without it returns 0 for that mod.
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return -1
                    Case "WARBAND:  Native 1.134"
                        Return -1
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326"
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return -1

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return -1

                    Case "WF&S:  Native 1.143  (default)"
                        Return 513
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return -1
                    ' The M&B label gets -1 here, as it does in every cost property in this
                    ' structure.
                    Case "M&B:  Native 1.011  (default)"
                        Return -1

                End Select
            End Get

        End Property
#End Region

    End Structure
#End Region

End Class
End Namespace
