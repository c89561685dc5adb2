' Holds the settings of a speaker configuration and two lists of speakers. Most setters compare
' the new value with the stored one and clear mResultsRefreshed only when the two differ, so
' results are marked stale only on a real change. ClsSpeakerModel is a growable array of
' ClsSpeaker entries. AddSpeaker fills it, For Each or its own MoveNext and Current walk it, and
' Sort orders it through ClsSpeaker.CompareTo. ClsSpeaker keeps the ceiling height in feet and
' converts it on get and set when Globals.Units is "metric".
Imports Microsoft.Win32

Partial Public Class NewSpkrConfig

    ''' <summary>
    ''' Callers get this same instance through Speakers, so they can add to it or sort it but cannot
    ''' replace it.
    ''' </summary>
    Private mControl As ClsSpeakerModel
    ''' <summary>
    ''' ClearSelectedSpeakers or the SelectedSpeakers setter replaces this as a whole object; anyone
    ''' still holding the previous instance keeps seeing the previous list.
    ''' </summary>
    Private mSelectedSpeakers As ClsSpeakerModel

    '================================================================================
    ' PROPERTIES
    Public ReadOnly Property Speakers() As ClsSpeakerModel
        Get
            Return mControl
        End Get
    End Property

    ''' <summary>
    ''' Builds a fresh, empty list named "Selected" with an empty sound level instead of emptying
    ''' the current one, so a reference returned earlier by SelectedSpeakers still holds its old
    ''' entries.
    ''' </summary>
    Public Sub ClearSelectedSpeakers()
        mSelectedSpeakers = New ClsSpeakerModel("Selected", "")
    End Sub

    Public Property SelectedSpeakers() As ClsSpeakerModel
        Get
            Return mSelectedSpeakers
        End Get
        Set(ByVal Value As ClsSpeakerModel)
            mSelectedSpeakers = Value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the Config setters below, this one never touches mResultsRefreshed, so renaming does
    ''' not mark results stale.
    ''' </summary>
    Public Property ConfigName() As String
        Get
            Return mConfigName
        End Get
        Set(ByVal Value As String)
            mConfigName = Value
        End Set
    End Property

    Public Property Config2() As Integer
        Get
            Return mConfig2
        End Get
        Set(ByVal Value As Integer)
            ' Only a different value makes earlier results stale; setting the same value leaves
            ' mResultsRefreshed as it was.
            If mConfig2 <> Value Then
                mResultsRefreshed = False
            End If
            mConfig2 = Value
            ' This reset runs on every set, even when the value is unchanged: 0 zeroes mConfig4, 1
            ' zeroes mConfig3, and any other value leaves both alone. The zeroing goes straight to
            ' the fields, so it does not pass through the Config3 or Config4 change checks.
            Select Case mConfig2
                Case 0
                    mConfig4 = 0
                Case 1
                    mConfig3 = 0
            End Select
        End Set
    End Property

    Public Property Config3() As Integer
        Get
            Return mConfig3
        End Get
        Set(ByVal Value As Integer)
            If mConfig3 <> Value Then
                mResultsRefreshed = False
            End If
            mConfig3 = Value
        End Set
    End Property

    Public Property Config3text() As String
        Get
            Return mConfig3Text
        End Get
        Set(ByVal Value As String)
            ' The VB string <> operator treats Nothing and "" as equal, so switching between them
            ' does not mark results stale.
            If mConfig3Text <> Value Then
                mResultsRefreshed = False
            End If
            mConfig3Text = Value
        End Set
    End Property

    Public Property Config4text() As String
        Get
            Return mConfig4Text
        End Get
        Set(ByVal Value As String)
            ' Same change rule as Config3text, Nothing and "" included.
            If mConfig4Text <> Value Then
                mResultsRefreshed = False
            End If
            mConfig4Text = Value
        End Set
    End Property

    Public Property Config2_Low_add() As Boolean
        Get
            Return mConfig2_Low_add
        End Get
        Set(ByVal Value As Boolean)
            If mConfig2_Low_add <> Value Then
                mResultsRefreshed = False
            End If
            mConfig2_Low_add = Value
        End Set
    End Property

    Public Property Config2_Low_only() As Boolean
        Get
            Return mConfig2_Low_Only
        End Get
        Set(ByVal Value As Boolean)
            If mConfig2_Low_Only <> Value Then
                mResultsRefreshed = False
            End If
            mConfig2_Low_Only = Value
        End Set
    End Property

    Public Property Config4() As Integer
        Get
            Return mConfig4
        End Get
        Set(ByVal Value As Integer)
            If mConfig4 <> Value Then
                mResultsRefreshed = False
            End If
            mConfig4 = Value
        End Set
    End Property

    Public Property Config5Len() As Double
        Get
            Return mConfig5Len
        End Get
        Set(ByVal Value As Double)
            ' The Double comparison is exact, so 12.0 followed by 12.0000001 counts as a change
            ' and clears mResultsRefreshed.
            If mConfig5Len <> Value Then
                mResultsRefreshed = False
            End If
            mConfig5Len = Value
        End Set
    End Property

    Public Property Config5Width() As Double
        Get
            Return mConfig5Width
        End Get
        Set(ByVal Value As Double)
            If mConfig5Width <> Value Then
                mResultsRefreshed = False
            End If
            mConfig5Width = Value
        End Set
    End Property

    Public Property Config5Ceiling() As Double
        Get
            Return mConfig5Ceiling
        End Get
        Set(ByVal Value As Double)
            If mConfig5Ceiling <> Value Then
                mResultsRefreshed = False
            End If
            mConfig5Ceiling = Value
        End Set
    End Property
    '================================================================================

    '================================================================================
    ' INNER CLASS ClsSpeakerModel
    '
    Public Class ClsSpeakerModel
        Implements IEnumerator, IEnumerable

        ' Enumerator && indexer items
        Private mSpeakerName As String
        Private mSoundLevel As String
        ''' <summary>
        ''' Starts with one empty slot. AddSpeaker grows it by exactly one element when it is full,
        ''' so after the first add its length equals UpperBnd and no Nothing slots remain.
        ''' </summary>
        Private mSpeakers(0) As ClsSpeaker
        Private mSpeaker As ClsSpeaker
        Private iCurrent As Integer = 0
        ''' <summary>
        ''' Cursor used only by MoveNext, Current and Reset; -1 means it sits before the first
        ''' entry.
        ''' </summary>
        Private ptr As Integer = -1
        ''' <summary>
        ''' Number of filled slots, which is also the index where the next AddSpeaker writes.
        ''' </summary>
        Private UpperBnd As Integer = 0

        '================================================================================
        ' CONSTRUCTOR
        Public Sub New(ByVal SpeakerName As String, ByVal SoundLevel As String)
            mSpeakerName = SpeakerName
            mSoundLevel = SoundLevel
        End Sub

        ''' <summary>
        ''' Sorts the backing array in place by CompareTo, so the lowest Cost comes first. Speakers
        ''' with equal Cost may come out in any order because Array.Sort is not stable. ptr is not
        ''' reset, so sorting during a direct MoveNext walk changes what Current returns.
        ''' </summary>
        Public Sub Sort()
            Array.Sort(mSpeakers)
        End Sub

        '================================================================================
        ' INTERFACE
        Public Sub AddSpeaker(ByVal Model As String, ByVal SubWoofModel As String, _
                              ByVal SubWoofCalc As Boolean, ByVal LowImp As Boolean, ByVal CeilingHeight As Integer, _
                              ByVal Tap As String, ByVal dB As Integer, ByVal Sqft As Integer, _
                              Optional ByVal TotalSpeakers As Integer = 0, _
                              Optional ByVal SubWooferRatio As Integer = 0, _
                              Optional ByVal SubWooferRationMultiplier As Integer = 1, _
                              Optional ByVal SubWooferRatioLoud As Integer = 0, _
                              Optional ByVal SubWooferRationMultiplierLoud As Integer = 1, _
                              Optional ByVal Cost As Double = 0)
            ' TotalVariance always starts at 0 here. Cost is the value that Sort orders by.
            ' CeilingHeight is in feet, as stored; a copy of a speaker divides its CeilingHeight by
            ' 0.305 in metric mode, where the getter reads metres.
            Dim NewSpeaker As New ClsSpeaker(Model, SubWoofModel, SubWoofCalc, LowImp, CeilingHeight, Tap, dB, Sqft, _
                                             TotalSpeakers, SubWooferRatio, SubWooferRationMultiplier, _
                                             SubWooferRatioLoud, SubWooferRationMultiplierLoud, 0, Cost)
            ' Grows only when the next index is past the end. Trace: a fresh list has UBound 0 and
            ' UpperBnd 0, so the first add writes slot 0 without growing. The second add sees 1 >
            ' 0, grows to two slots and writes slot 1.
            If UpperBnd > UBound(mSpeakers) Then ReDim Preserve mSpeakers(UBound(mSpeakers) + 1)
            mSpeakers(UpperBnd) = NewSpeaker
            UpperBnd += 1
        End Sub

        ''' <summary>
        ''' Walks the whole array on every call. It counts entries that are set and whose Model is
        ''' not blank after trimming, so it can be lower than the number of adds: three adds with
        ''' models "A", "" and "  " give 1.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Dim X As Integer
                For Each Speaker As ClsSpeaker In mSpeakers
                    If Speaker IsNot Nothing Then
                        If Len(Trim(Speaker.Model)) > 0 Then
                            X += 1
                        End If
                    End If
                Next
                Return X
            End Get
        End Property

        Public ReadOnly Property Current() As Object Implements System.Collections.IEnumerator.Current
            Get
                ' Reads the slot at ptr, so it is only meaningful after MoveNext has returned
                ' True; ptr starts at -1.
                Return mSpeakers(ptr)
            End Get
        End Property

        Public Function MoveNext() As Boolean Implements System.Collections.IEnumerator.MoveNext
            ' ptr advances on every call, even past the end. When it reaches UpperBnd the function
            ' falls through and returns False, the Boolean default. With two entries, successive
            ' calls return True, True, False, False.
            ptr += 1
            If ptr < UpperBnd Then
                Return True
            End If
        End Function

        ''' <summary>
        ''' Moves the direct cursor back before the first entry; For Each loops do not use this
        ''' cursor.
        ''' </summary>
        Public Sub Reset() Implements System.Collections.IEnumerator.Reset
            ptr = -1
        End Sub

        ''' <summary>
        ''' Take is handed the array and count as they are now, so speakers added during a For Each
        ''' are not seen by that loop.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Each For Each gets its own position over the filled entries, so a list can be walked
            ' again, or inside another loop over it. Reset, MoveNext and Current serve direct use.
            Return Linq.Enumerable.Take(mSpeakers, UpperBnd).GetEnumerator()
        End Function

    End Class
    '
    ' EoF INNER CLASS ClsSpeakerModel
    '================================================================================

    '================================================================================
    ' INNER CLASS ClsSpeaker
    '
    Public Class ClsSpeaker
        Implements IComparable

        Private mModel As String
        Private mLowImp As Boolean = False
        Private mSubCalc As Boolean = False
        Private mSubWoofModel As String
        ''' <summary>
        ''' Held in feet. The constructor stores its argument as given, while the CeilingHeight
        ''' property converts in metric mode.
        ''' </summary>
        Private mCeilingHeight As Double
        Private mTap As String
        Private mdB As Integer
        Private mSqFt As Double
        Private mTotalSpeakers As Integer
        Private mSubWooferRatio As Integer
        Private mSubWooferRationMultiplier As Integer
        Private mSubWooferRatioLoud As Integer
        Private mSubWooferRationMultiplierLoud As Integer
        Private mTotalVariance As Integer
        Private mCost As Double
        Private mSortRemove As Boolean = False

        ''' <summary>
        ''' Copies every argument without change. CeilingHeight and SqFt arrive as Integer and widen
        ''' to Double. The height skips the metric conversion in the property setter, so callers
        ''' pass feet whatever Globals.Units says.
        ''' </summary>
        Public Sub New(ByVal Model As String, ByVal SubWoofModel As String, _
                       ByVal SubWoofCalc As Boolean, ByVal LowImp As Boolean, ByVal CeilingHeight As Integer, _
                       ByVal Tap As String, ByVal dB As Integer, ByVal SqFt As Integer, _
                       Optional ByVal TotalSpeakers As Integer = 0, Optional ByVal SubWoofRatio As Integer = 0, _
                       Optional ByVal SubWooferRationMultiplier As Integer = 1, Optional ByVal SubWoofRatioLoud As Integer = 0, Optional ByVal SubWooferRationMultiplierLoud As Integer = 1, _
                       Optional ByVal TotalVariance As Integer = 0, Optional ByVal Cost As Double = 0)
            mModel = Model
            mSubWoofModel = SubWoofModel
            mSubCalc = SubWoofCalc
            mLowImp = LowImp
            mCeilingHeight = CeilingHeight
            mTap = Tap
            mdB = dB
            mSqFt = SqFt
            mTotalSpeakers = TotalSpeakers
            mSubWooferRatio = SubWoofRatio
            mSubWooferRationMultiplier = SubWooferRationMultiplier
            mSubWooferRatioLoud = SubWoofRatioLoud
            mSubWooferRationMultiplierLoud = SubWooferRationMultiplierLoud
            mTotalVariance = TotalVariance
            mCost = Cost
            mSortRemove = False
        End Sub

         Public Property SortRemove() As String
            Get
                Return mSortRemove
            End Get
            Set(ByVal Value As String)
                mSortRemove = Value
            End Set
        End Property
        Public Property Model() As String 
            Get
                Return mModel
            End Get
            Set (ByVal Value As String)
                mModel = Value
            End Set
        End Property

        Public Property SubWoofModel() As String
            Get
                Return mSubWoofModel
            End Get
            Set (ByVal Value As String)
                mSubWoofModel = Value
            End Set
        End Property

        Public Property SubWoofCalc As Boolean
            Get
                Return mSubCalc
            End Get
            Set (ByVal Value As Boolean)
                mSubCalc = Value
            End Set
        End Property

        Public Property LowImp As Boolean
            Get
                Return mLowImp
            End Get
            Set (ByVal Value As Boolean)
                mLowImp = Value
            End Set
        End Property

        Public Property CeilingHeight() As Double
            Get
                ' Converts the stored feet to metres only when Globals.Units equals "metric"; any
                ' other value returns feet. Example: 10 stored gives 3.05 in metric mode.
                If Globals.Units = "metric" Then
                    Return mCeilingHeight * 0.305
                End If
                Return mCeilingHeight
            End Get
            Set (ByVal Value As Double)
                ' In metric mode the value is in metres, as the getter returns it, and is stored
                ' back in feet, so a value read and written back stays the same.
                If Globals.Units = "metric" Then
                    ' Example: writing 3.05 in metric mode stores 10. Globals.Units is read on
                    ' each call, so switching units between a read and a write changes what gets
                    ' stored.
                    Value = Value / 0.305
                End If
                mCeilingHeight = Value
            End Set
        End Property

        Public Property Tap() As String
            Get
                Return mTap
            End Get
            Set (ByVal Value As String)
                mTap = Value
            End Set
        End Property

        Public Property dB() As Integer
            Get
                Return mdB
            End Get
            Set (ByVal Value As Integer)
                mdB = Value
            End Set
        End Property

        Public Property SqFt() As Double
            Get
                Return mSqFt
            End Get
            Set (ByVal Value As Double)
                mSqFt = Value
            End Set
        End Property

        ''' <summary>
        ''' No conversion or change tracking here or in the properties below; each stores and
        ''' returns its field directly.
        ''' </summary>
        Public Property TotalVariance() As Integer
            Get
                Return mTotalVariance
            End Get
            Set (ByVal Value As Integer)
                mTotalVariance = Value
            End Set
        End Property

        Public Property TotalSpeakers() As Integer
            Get
                Return mTotalSpeakers
            End Get
            Set (ByVal Value As Integer)
                mTotalSpeakers = Value
            End Set
        End Property

        Public Property SubWooferRatio() As String
            Get
                Return mSubWooferRatio
            End Get
            Set (ByVal Value As String)
                mSubWooferRatio = Value
            End Set
        End Property

        Public Property SubWooferRationMultiplier() As Integer
            Get
                Return mSubWooferRationMultiplier
            End Get
            Set (ByVal Value As Integer)
                mSubWooferRationMultiplier = Value
            End Set
        End Property

        Public Property SubWooferRatioLoud() As String
            Get
                Return mSubWooferRatioLoud
            End Get
            Set (ByVal Value As String)
                mSubWooferRatioLoud = Value
            End Set
        End Property

        Public Property SubWooferRationMultiplierLoud() As Integer
            Get
                Return mSubWooferRationMultiplierLoud
            End Get
            Set (ByVal Value As Integer)
                mSubWooferRationMultiplierLoud = Value
            End Set
        End Property

        Public Property Cost() As Double
            Get
                Return mCost
            End Get
            Set(ByVal Value As Double)
                mCost = Value
            End Set
        End Property

        ''' <summary>
        ''' Used by Sort through Array.Sort. It compares Cost only, so two speakers with different
        ''' models but equal cost compare as equal.
        ''' </summary>
        Public Overloads Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
            Dim compareSpeaker As ClsSpeaker
            ' CType throws when obj is not a ClsSpeaker, so the array must hold only ClsSpeaker
            ' entries.
            compareSpeaker = CType(obj, ClsSpeaker)
            ' Ascending by Cost: a speaker costing 20 compared with one costing 15 gives a
            ' positive result, so the speaker costing 15 is placed first.
            Return Me.Cost.CompareTo(compareSpeaker.Cost)
        End Function
    End Class
    '
    ' EoF INNER CLASS ClsSpeaker
    '================================================================================

End Class
'
' EoF CLASS NewSpkrConfig
'================================================================================
