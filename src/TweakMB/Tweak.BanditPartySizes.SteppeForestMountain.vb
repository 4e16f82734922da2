' Maps the mod label currently held in the main form's modType to fixed integer values, one
' read-only property per bandit kind and bound, all inside the _BanditPartySizes structure of the
' partial Tweak class. No property stores anything: every read looks up the form's present modType
' afresh, so the result follows whatever label is selected at that moment. Each property is a
' Select Case over the same seventeen labels. A label outside that list matches no Case, and the
' Get then ends without a Return, so the property yields 0, the Integer default. Where a kind has
' both a Min and a Max, Max is Min plus one for every listed label.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Namespace TweakMB
Partial Public Class Tweak

#Region "Global Variables and Arrays"

    Partial Public Structure _BanditPartySizes
        ''' <summary>
        ''' Only the upper value exists here for this kind, and it is 9 for every listed label, so
        ''' the Select Case only separates listed labels (9) from unlisted ones (0).
        ''' </summary>
        Public ReadOnly Property ManhuntersMaxField() As Integer
            Get
                ' The match is on the label's exact text, including the two spaces after the colon
                ' and the "(default)" suffix, so a label with different spacing falls through to
                ' 0.
                Select Case My.Forms.frmMain.modType
                    'Warband beginnings
                    Case "WARBAND:  Native 1.143  (default)" : Return 9
                    ' Native 1.134 shares every value with the 1.143 default label in all seven
                    ' properties of this structure.
                    Case "WARBAND:  Native 1.134" : Return 9
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 9
                    Case "WARBAND:  Brytenwalda 1.332" : Return 9
                    Case "WARBAND:  Brytenwalda 1.335" : Return 9
                    Case "WARBAND:  Brytenwalda 1.36" : Return 9
                    Case "WARBAND:  Custom Commander 1.326" : Return 9
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 9
                    'Warband endings
                    Case "WF&S:  Native 1.143  (default)" : Return 9
                    ' Labels with the WF&S and M&B prefixes are separate Case entries, so the same
                    ' version number under a different prefix is a distinct key.
                    Case "WF&S:  Native 1.138 - 1.139" : Return 9
                        'Mount&Blade beginning
                    Case "M&B:  Native 1.011  (default)" : Return 9
                        'Mount&Blade ending
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Lower value for steppe bandits is 8 for most labels and 12 for the three Brytenwalda
        ''' labels, and it pairs with SteppeBanditsMaxField below.
        ''' </summary>
        Public ReadOnly Property SteppeBanditsMinField() As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    'Warband beginnings
                    Case "WARBAND:  Native 1.143  (default)" : Return 8
                    Case "WARBAND:  Native 1.134" : Return 8
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 8
                    ' Brytenwalda rows raise both bounds by four. With modType "WARBAND:
                    ' Brytenwalda 1.335" this returns 12 and SteppeBanditsMaxField returns 13,
                    ' against 8 and 9 for "WARBAND:  Native 1.134".
                    Case "WARBAND:  Brytenwalda 1.332" : Return 12
                    Case "WARBAND:  Brytenwalda 1.335" : Return 12
                    Case "WARBAND:  Brytenwalda 1.36" : Return 12
                    Case "WARBAND:  Custom Commander 1.326" : Return 8
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 8
                        'Warband endings
                    Case "WF&S:  Native 1.143  (default)" : Return 8
                    Case "WF&S:  Native 1.138 - 1.139" : Return 8
                        'Mount&Blade beginning
                    Case "M&B:  Native 1.011  (default)" : Return 8
                        'Mount&Blade ending
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Upper value for steppe bandits is kept one above SteppeBanditsMinField for the same
        ''' label, and changing one table without the other breaks that pairing.
        ''' </summary>
        Public ReadOnly Property SteppeBanditsMaxField() As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    'Warband beginnings
                    Case "WARBAND:  Native 1.143  (default)" : Return 9
                    Case "WARBAND:  Native 1.134" : Return 9
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 9
                    Case "WARBAND:  Brytenwalda 1.332" : Return 13
                    Case "WARBAND:  Brytenwalda 1.335" : Return 13
                    Case "WARBAND:  Brytenwalda 1.36" : Return 13
                    Case "WARBAND:  Custom Commander 1.326" : Return 9
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 9
                        'Warband endings
                    Case "WF&S:  Native 1.143  (default)" : Return 9
                    Case "WF&S:  Native 1.138 - 1.139" : Return 9
                        'Mount&Blade beginning
                    Case "M&B:  Native 1.011  (default)" : Return 9
                        'Mount&Blade ending
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Lower value for forest bandits, where the Brytenwalda rows differ most, at 16 instead of
        ''' 8.
        ''' </summary>
        Public ReadOnly Property ForestBanditsMinField() As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    'Warband beginnings
                    Case "WARBAND:  Native 1.143  (default)" : Return 8
                    Case "WARBAND:  Native 1.134" : Return 8
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 8
                    ' For "WARBAND:  Brytenwalda 1.332" the forest pair is 16 and 17, while
                    ' "WARBAND:  Diplomacy 3.3.2" gives 8 and 9.
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Brytenwalda 1.335" : Return 16
                    Case "WARBAND:  Brytenwalda 1.36" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 8
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 8
                        'Warband endings
                    Case "WF&S:  Native 1.143  (default)" : Return 8
                    Case "WF&S:  Native 1.138 - 1.139" : Return 8
                        'Mount&Blade beginning
                    Case "M&B:  Native 1.011  (default)" : Return 8
                        'Mount&Blade ending
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Upper value for forest bandits sits one above ForestBanditsMinField in each listed row,
        ''' so the two tables must be edited together.
        ''' </summary>
        Public ReadOnly Property ForestBanditsMaxField() As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    'Warband beginnings
                    Case "WARBAND:  Native 1.143  (default)" : Return 9
                    Case "WARBAND:  Native 1.134" : Return 9
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 9
                    Case "WARBAND:  Brytenwalda 1.332" : Return 17
                    Case "WARBAND:  Brytenwalda 1.335" : Return 17
                    Case "WARBAND:  Brytenwalda 1.36" : Return 17
                    Case "WARBAND:  Custom Commander 1.326" : Return 9
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 9
                        'Warband endings
                    Case "WF&S:  Native 1.143  (default)" : Return 9
                    Case "WF&S:  Native 1.138 - 1.139" : Return 9
                        'Mount&Blade beginning
                    Case "M&B:  Native 1.011  (default)" : Return 9
                        'Mount&Blade ending
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Lower value for mountain bandits has the same numbers as SteppeBanditsMinField, row for
        ''' row, but it is a separate Select Case, so editing one table does not change the other.
        ''' </summary>
        Public ReadOnly Property MountainBanditsMinField() As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    'Warband beginnings
                    Case "WARBAND:  Native 1.143  (default)" : Return 8
                    Case "WARBAND:  Native 1.134" : Return 8
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 8
                    Case "WARBAND:  Brytenwalda 1.332" : Return 12
                    Case "WARBAND:  Brytenwalda 1.335" : Return 12
                    Case "WARBAND:  Brytenwalda 1.36" : Return 12
                    Case "WARBAND:  Custom Commander 1.326" : Return 8
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 8
                        'Warband endings
                    Case "WF&S:  Native 1.143  (default)" : Return 8
                    Case "WF&S:  Native 1.138 - 1.139" : Return 8
                        'Mount&Blade beginning
                    Case "M&B:  Native 1.011  (default)" : Return 8
                        'Mount&Blade ending
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Upper value for mountain bandits matches SteppeBanditsMaxField row for row and stays one
        ''' above MountainBanditsMinField.
        ''' </summary>
        Public ReadOnly Property MountainBanditsMaxField() As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    'Warband beginnings
                    Case "WARBAND:  Native 1.143  (default)" : Return 9
                    Case "WARBAND:  Native 1.134" : Return 9
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 9
                    ' The Brytenwalda mountain pair is 12 and 13, the same as the steppe pair for
                    ' those labels and four less than the forest pair.
                    Case "WARBAND:  Brytenwalda 1.332" : Return 13
                    Case "WARBAND:  Brytenwalda 1.335" : Return 13
                    Case "WARBAND:  Brytenwalda 1.36" : Return 13
                    Case "WARBAND:  Custom Commander 1.326" : Return 9
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 9
                        'Warband endings
                    Case "WF&S:  Native 1.143  (default)" : Return 9
                    ' A new label needs a Case in every property of this structure, because a
                    ' label present in one table but missing from another returns 0 from the
                    ' tables that lack it.
                    Case "WF&S:  Native 1.138 - 1.139" : Return 9
                        'Mount&Blade beginning
                    Case "M&B:  Native 1.011  (default)" : Return 9
                        'Mount&Blade ending
                End Select
            End Get
        End Property
    End Structure

#End Region

End Class
End Namespace
