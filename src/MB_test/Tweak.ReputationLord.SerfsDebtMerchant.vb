' Supplies fixed integer values, one per read-only property, each picked by matching the text in
' frmMain.modType against a list of known game and mod labels. Every property uses the same
' pattern: a Select Case on that label, with one Case per label returning a constant, and an empty
' Case Else. The structure holds no state of its own. Each read checks frmMain.modType again, so a
' value always follows whatever label is current when it is read. Within any one property, all
' listed labels currently give the same number, so today the result only changes between a listed
' label and an unlisted one.
Namespace MB_test
Partial Public Class Tweak

    Partial Public Structure _ReputationLord

#Region "ReputationLord"

        ''' <summary>
        ''' Returns 51 for each of the thirteen listed labels. For example, with modType set to
        ''' "WARBAND:  Diplomacy 3.3.2", that Case matches and 51 is returned. Any other label falls
        ''' into the empty Case Else, and the getter ends without a Return, so Integer's default of
        ''' 0 comes back.
        ''' </summary>
        Public ReadOnly Property FollowSpyCaptureFacilitatorField() As Integer
            Get
                ' Each Case compares the whole string, so the two spaces after the colon and any
                ' trailing "  (default)" must match exactly. A label that differs by a single
                ' space matches nothing here and yields 0.
                Select Case frmMain.modType
                    ' WARBAND: NATIVE
                    Case "WARBAND:  Native 1.143  (default)" : Return 51
                    Case "WARBAND:  Native 1.134" : Return 51
                        ' WARBAND: MOD
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 51
                    Case "WARBAND:  Brytenwalda 1.332" : Return 51
                    Case "WARBAND:  Custom Commander 1.326" : Return 51
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 51
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 51
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 51
                    ' "3.3 - 3.301" is one literal label, not a version range. modType must hold
                    ' exactly this text; a value such as "3.3" alone would not match.
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 51
                        ' WF&S
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 51
                        ' M&B
                    Case "M&B:  Native 1.011  (default)" : Return 51
                        ' --
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Uses the same lookup as FollowSpyCaptureFacilitatorField and gives 56 for every listed
        ''' label. A modType of Nothing or an unlisted label matches no Case and returns 0.
        ''' </summary>
        Public ReadOnly Property FollowSpyCaptureBothField() As Integer
            Get
                ' This Select is separate from the one in FollowSpyCaptureFacilitatorField. Adding
                ' a new label there does not add it here, so a new mod needs a Case in each
                ' property or it reads 0 from the ones it was left out of.
                Select Case frmMain.modType
                    ' WARBAND: NATIVE
                    Case "WARBAND:  Native 1.143  (default)" : Return 56
                    Case "WARBAND:  Native 1.134" : Return 56
                        ' WARBAND: MOD
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 56
                    Case "WARBAND:  Brytenwalda 1.332" : Return 56
                    Case "WARBAND:  Custom Commander 1.326" : Return 56
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 56
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 56
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 56
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 56
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 56
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 56
                        ' WF&S
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 56
                        ' M&B
                    Case "M&B:  Native 1.011  (default)" : Return 56
                        ' --
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Gives 41 for every listed label and 0 otherwise. Set against its two neighbours, the
        ''' same label yields 51, 56 and 41 from the three FollowSpyCapture properties.
        ''' </summary>
        Public ReadOnly Property FollowSpyCaptureNeitherField() As Integer
            Get
                Select Case frmMain.modType
                    ' WARBAND: NATIVE
                    Case "WARBAND:  Native 1.143  (default)" : Return 41
                    Case "WARBAND:  Native 1.134" : Return 41
                        ' WARBAND: MOD
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 41
                    Case "WARBAND:  Brytenwalda 1.332" : Return 41
                    Case "WARBAND:  Custom Commander 1.326" : Return 41
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 41
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 41
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 41
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 41
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 41
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 41
                        ' WF&S
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 41
                        ' M&B
                    Case "M&B:  Native 1.011  (default)" : Return 41
                        ' --
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Gives 22 for every listed label. With modType "M&amp;B:  Native 1.011  (default)", the
        ''' last Case matches and 22 is returned.
        ''' </summary>
        Public ReadOnly Property SerfsSuccessField() As Integer
            Get
                Select Case frmMain.modType
                    ' WARBAND: NATIVE
                    Case "WARBAND:  Native 1.143  (default)" : Return 22
                    Case "WARBAND:  Native 1.134" : Return 22
                        ' WARBAND: MOD
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 22
                    Case "WARBAND:  Brytenwalda 1.332" : Return 22
                    Case "WARBAND:  Custom Commander 1.326" : Return 22
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 22
                        ' WF&S
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 22
                        ' M&B
                    Case "M&B:  Native 1.011  (default)" : Return 22
                        ' --
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Gives 12 for every listed label and 0 for any label not in the list.
        ''' </summary>
        Public ReadOnly Property SerfsFailedField() As Integer
            Get
                Select Case frmMain.modType
                    ' WARBAND: NATIVE
                    Case "WARBAND:  Native 1.143  (default)" : Return 12
                    Case "WARBAND:  Native 1.134" : Return 12
                        ' WARBAND: MOD
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 12
                    Case "WARBAND:  Brytenwalda 1.332" : Return 12
                    Case "WARBAND:  Custom Commander 1.326" : Return 12
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 12
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 12
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 12
                        ' WF&S
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 12
                        ' M&B
                    Case "M&B:  Native 1.011  (default)" : Return 12
                        ' --
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Also gives 12, the same as SerfsFailedField, but through its own Select. Editing one of
        ''' these two numbers leaves the other unchanged.
        ''' </summary>
        Public ReadOnly Property SerfsLetGoField() As Integer
            Get
                Select Case frmMain.modType
                    ' WARBAND: NATIVE
                    Case "WARBAND:  Native 1.143  (default)" : Return 12
                    Case "WARBAND:  Native 1.134" : Return 12
                        ' WARBAND: MOD
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 12
                    Case "WARBAND:  Brytenwalda 1.332" : Return 12
                    Case "WARBAND:  Custom Commander 1.326" : Return 12
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 12
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 12
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 12
                        ' WF&S
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 12
                        ' M&B
                    Case "M&B:  Native 1.011  (default)" : Return 12
                        ' --
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Gives 17 for every listed label. KillMerchantLetGoField returns the same 17 from its own
        ''' separate Select, so the two can drift apart if only one is edited.
        ''' </summary>
        Public ReadOnly Property CollectDebtAcceptField() As Integer
            Get
                Select Case frmMain.modType
                    ' WARBAND: NATIVE
                    Case "WARBAND:  Native 1.143  (default)" : Return 17
                    Case "WARBAND:  Native 1.134" : Return 17
                        ' WARBAND: MOD
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 17
                    Case "WARBAND:  Brytenwalda 1.332" : Return 17
                    Case "WARBAND:  Custom Commander 1.326" : Return 17
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 17
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 17
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 17
                        ' WF&S
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 17
                        ' M&B
                    Case "M&B:  Native 1.011  (default)" : Return 17
                        ' --
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Gives 16 for every listed label. That is one less than CollectDebtAcceptField for the
        ''' same label, but nothing in the code ties the two together.
        ''' </summary>
        Public ReadOnly Property CollectDebtSuccessField() As Integer
            Get
                Select Case frmMain.modType
                    ' WARBAND: NATIVE
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                        ' WARBAND: MOD
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                        ' WF&S
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 16
                        ' M&B
                    Case "M&B:  Native 1.011  (default)" : Return 16
                        ' --
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Gives 32 for every listed label. For example, "WARBAND:  Floris Mod Pack 2.40" matches
        ''' its Case and returns 32, while "WARBAND: Floris Mod Pack 2.40" with one space reaches
        ''' Case Else and returns 0.
        ''' </summary>
        Public ReadOnly Property KillMerchantSuccessField() As Integer
            Get
                Select Case frmMain.modType
                    ' WARBAND: NATIVE
                    Case "WARBAND:  Native 1.143  (default)" : Return 32
                    Case "WARBAND:  Native 1.134" : Return 32
                        ' WARBAND: MOD
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 32
                    Case "WARBAND:  Brytenwalda 1.332" : Return 32
                    Case "WARBAND:  Custom Commander 1.326" : Return 32
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 32
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 32
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 32
                        ' WF&S
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 32
                        ' M&B
                    Case "M&B:  Native 1.011  (default)" : Return 32
                        ' --
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Last lookup in the structure. It gives 17 for every listed label and 0 otherwise,
        ''' following the same exact-text matching as the properties above it.
        ''' </summary>
        Public ReadOnly Property KillMerchantLetGoField() As Integer
            Get
                Select Case frmMain.modType
                    ' WARBAND: NATIVE
                    Case "WARBAND:  Native 1.143  (default)" : Return 17
                    Case "WARBAND:  Native 1.134" : Return 17
                        ' WARBAND: MOD
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 17
                    Case "WARBAND:  Brytenwalda 1.332" : Return 17
                    Case "WARBAND:  Custom Commander 1.326" : Return 17
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 17
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 17
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 17
                        ' WF&S
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 17
                        ' M&B
                    Case "M&B:  Native 1.011  (default)" : Return 17
                        ' --
                    Case Else
                End Select
            End Get
        End Property

#End Region

    End Structure

End Class
End Namespace
