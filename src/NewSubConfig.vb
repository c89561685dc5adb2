 '================================================================================
 ' CLASS NewSubConfig
 '
Public Class NewSubConfig

    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As OpenFileDialog

    Private mLowTol As Integer = 0
    Private mHighTol As Integer = 2

    Private mConfig2 As Integer = 0
    Private mConfig3 As Integer = 0
    Private mConfig3Text As String = ""
    Private mConfig3_Low As Boolean = False
    Private mConfig4 As Integer = 0
    Private mConfig4_Low As Boolean = False
    Private mConfig4Text As String = ""
    Private mConfig5Len As Integer = 0
    Private mConfig5Width As Integer = 0
    Private mConfig5Ceiling As Integer = 0
    ''' <summary>
    ''' The subwoofer catalog, built once in the constructor. Speakers returns this same object, so
    ''' rows a caller adds through AddSpeaker show up for every later reader of Speakers.
    ''' </summary>
    Private mControl As ClsSpeakerModel
    Private mSpeakerResults As ClsSpeakerModel
    Private mSelectedSpeaker As ClsSpeaker
    Private mResultsRefreshed As Boolean = False

    '================================================================================
    ' PROPERTIES
    Public ReadOnly Property Speakers() As ClsSpeakerModel
        Get
            Return mControl
        End Get
    End Property

    ''' <summary>
    ''' Holds whatever the caller stores; nothing in this class reads it or checks that it comes
    ''' from Speakers.
    ''' </summary>
    Public Property SelectedSpeaker() As ClsSpeaker
        Get
            Return mSelectedSpeaker
        End Get
        Set(ByVal Value As ClsSpeaker)
            mSelectedSpeaker = Value
        End Set
    End Property
    '================================================================================

    '================================================================================
    ' CONSTRUCTOR
    '
    Public Sub New()
        ' Each row passes its values by position in the order of AddSpeaker's parameters: Model,
        ' SubModel, LowImp, CeilingHeight, Tap, dB, SqFt, TotalSpeakers, then the
        ' SubWooferRatio/SubWooferRationMultiplier pair and the loud pair. Enumeration returns
        ' rows in the order they are added here, so reordering these lines changes the order
        ' callers see.
        mControl = New ClsSpeakerModel("SubWoofer Speaker List", "")
        ' dB is passed as text and converted to Integer at the call, so "106" arrives as 106; text
        ' that is not a whole number would throw here and the form could not be built. Rows with
        ' LowImp True carry an impedance in Tap and the other rows a tap power; every row uses
        ' ceiling height 8 and TotalSpeakers 0.
        mControl.AddSpeaker("Control 321C", "Control 312CS Subwoofer", True, 8, "8 ohm", "106", 100, 0, 1, 1, 1, 2)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, 8, "60w tap", "106", 100, 0, 4, 1, 2, 1)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, 8, "30w tap", "106", 100, 0, 8, 1, 4, 1)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, 8, "15w tap", "106", 100, 0, 8, 1, 8, 1)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, 8, "7.5w tap", "106", 100, 0, 8, 1, 8, 1)
        mControl.AddSpeaker("Control 322C", "Control 312CS Subwoofer", True, 8, "8 ohm", "106", 100, 0, 1, 2, 1, 4)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, 8, "100w tap", "106", 100, 0, 3, 1, 2, 1)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, 8, "50w tap", "106", 100, 0, 6, 1, 3, 1)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, 8, "25w tap", "106", 100, 0, 8, 1, 6, 1)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, 8, "12.5w tap", "106", 100, 0, 8, 1, 8, 1)
        mControl.AddSpeaker("Control 328C", "Control 312CS Subwoofer", True, 8, "8 ohm", "106", 100, 0, 1, 1, 1, 2)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, 8, "60w tap", "106", 100, 0, 4, 1, 2, 1)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, 8, "30w tap", "106", 100, 0, 8, 1, 4, 1)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, 8, "15w tap", "106", 100, 0, 8, 1, 8, 1)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, 8, "7.5w tap", "106", 100, 0, 8, 1, 8, 1)
        mControl.AddSpeaker("Control 26C", "Control 19CST Subwoofer", True, 8, "16 ohm", "106", 100, 0, 2, 1, 1, 1)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", "Control 19CS Subwoofer", False, 8, "60w tap", "98", 100, 0, 2, 1, 1, 1)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", "Control 19CS Subwoofer", False, 8, "30w tap", "95", 100, 0, 2, 1, 1, 1)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", "Control 19CS Subwoofer", False, 8, "15w tap", "92", 100, 0, 3, 1, 2, 1)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", "Control 19CS Subwoofer", False, 8, "7.5w tap", "89", 100, 0, 3, 1, 2, 1)
        mControl.AddSpeaker("Control 24C", "Control 19CST Subwoofer", True, 8, "16 ohm", "100", 130, 0, 4, 1, 2, 1)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", "Control 19CS Subwoofer", False, 8, "30w tap", "92", 130, 0, 4, 1, 2, 1)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", "Control 19CS Subwoofer", False, 8, "15w tap", "89", 130, 0, 4, 1, 2, 1)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", "Control 19CS Subwoofer", False, 8, "7.5w tap", "86", 130, 0, 6, 1, 4, 1)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", "Control 19CS Subwoofer", False, 8, "3.7w tap", "83", 130, 0, 6, 1, 4, 1)
        ' The Control 24CT MicroPlus rows follow the Control 24CT rows directly, with no LowImp
        ' True row of their own, unlike the other model groups here.
        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", "Control 19CS Subwoofer", False, 8, "25w tap", "90", 200, 0, 6, 1, 9, 1)
        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", "Control 19CS Subwoofer", False, 8, "12w tap", "87", 200, 0, 6, 1, 9, 1)
        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", "Control 19CS Subwoofer", False, 8, "6w tap", "84", 200, 0, 9, 1, 10, 1)

        mControl.AddSpeaker("Control 24C Micro", "Control 19CST Subwoofer", True, 8, "8 ohm", "95", 200, 0, 6, 1, 3, 1)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", "Control 19CS Subwoofer", False, 8, "8w tap", "85", 200, 0, 6, 1, 3, 1)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", "Control 19CS Subwoofer", False, 8, "4w tap", "82", 200, 0, 6, 1, 3, 1)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", "Control 19CS Subwoofer", False, 8, "2w tap", "79", 200, 0, 8, 1, 10, 1)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", "Control 19CS Subwoofer", False, 8, "1w tap", "76", 200, 0, 8, 1, 10, 1)

        mResultsRefreshed = False
    End Sub
    '================================================================================

    '================================================================================
    ' INNER CLASS ClsSpeaker
    Public Class ClsSpeaker
        ''' <summary>
        ''' One catalog row. The constructor sets every field, and each field is also exposed as a
        ''' read/write property that stores what it is given without checks.
        ''' </summary>
        Private mModel As String
        Private mSubModel As String
        Private mLowImp As Boolean = False
        Private mCeilingHeight As Integer
        Private mTap As String
        Private mdB As Integer
        Private mSqFt As Integer
        Private mTotalSpeakers As Integer
        ''' <summary>
        ''' The two ratios and their multipliers are kept as Integers, although the SubWooferRatio
        ''' and SubWooferRatioLoud properties expose the ratios as String.
        ''' </summary>
        Private mSubWooferRatio As Integer
        Private mSubWooferRationMultiplier As Integer
        Private mSubWooferRatioLoud As Integer
        Private mSubWooferRationMultiplierLoud As Integer

        ''' <summary>
        ''' Only the last five parameters are optional; when they are left out, TotalSpeakers and
        ''' both ratios default to 0 and both multipliers to 1, the same defaults AddSpeaker uses.
        ''' </summary>
        Public Sub New(ByVal Model As String, ByVal SubModel As String, ByVal LowImp As Boolean, ByVal CeilingHeight As Integer, _
                       ByVal Tap As String, ByVal dB As Integer, ByVal SqFt As Integer, _
                       Optional ByVal TotalSpeakers As Integer = 0, Optional ByVal SubWoofRatio As Integer = 0, _
                       Optional ByVal SubWooferRationMultiplier As Integer = 1, Optional ByVal SubWoofRatioLoud As Integer = 0, Optional ByVal SubWooferRationMultiplierLoud As Integer = 1)
            mModel = Model
            mSubModel = SubModel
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
        End Sub

        Public Property Model() As String
            Get
                Return mModel
            End Get
            Set (ByVal Value As String)
                mModel = Value
            End Set
        End Property

        Public Property SubModel() As String
            Get
                Return mSubModel
            End Get
            Set (ByVal Value As String)
                mSubModel = Value
            End Set
        End Property

        Public Property LowImp As Boolean
            Get
                Return mLowImp
            End Get
            Set(ByVal Value As Boolean)
                mLowImp = Value
            End Set
        End Property

        Public Property CeilingHeight() As Integer
            Get
                Return mCeilingHeight
            End Get
            Set (ByVal Value As Integer)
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

        ''' <summary>
        ''' Kept as an Integer; the catalog rows hand it over as text that is converted on the way
        ''' in.
        ''' </summary>
        Public Property dB() As Integer
            Get
                Return mdB
            End Get
            Set (ByVal Value As Integer)
                mdB = Value
            End Set
        End Property

        Public Property SqFt() As Integer
            Get
                Return mSqFt
            End Get
            Set (ByVal Value As Integer)
                mSqFt = Value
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

        ''' <summary>
        ''' The getter turns the Integer into text, so the Control 321CT 60w tap row's ratio 4 reads
        ''' as "4". The setter converts text back to Integer: non-numeric text throws
        ''' InvalidCastException, and a fraction is rounded with banker's rounding, so "2.5" is
        ''' stored as 2.
        ''' </summary>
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

        ''' <summary>
        ''' Same String-over-Integer conversion as SubWooferRatio, on the loud ratio.
        ''' </summary>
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

    End Class
    '
    ' EoF CLASS ClsSpeaker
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
        ''' Starts with one empty slot (upper bound 0). UpperBnd, not the array length, tells how
        ''' many slots hold speakers, and it is also the index the next AddSpeaker writes to.
        ''' </summary>
        Private mSpeakers(0) As ClsSpeaker
        Private mSpeaker As ClsSpeaker
        Private iCurrent As Integer = 0
        ''' <summary>
        ''' Position used by direct calls to MoveNext and Current; -1 means before the first
        ''' speaker.
        ''' </summary>
        Private ptr As Integer = -1
        Private UpperBnd As Integer = 0

        '================================================================================
        ' CONSTRUCTOR
        Public Sub New(ByVal SpeakerName As String, ByVal SoundLevel As String)
            mSpeakerName = SpeakerName
            mSoundLevel = SoundLevel
        End Sub

        '================================================================================
        ' INTERFACE
        Public Sub AddSpeaker(ByVal Model As String, ByVal SubModel As String, ByVal LowImp As Boolean, ByVal CeilingHeight As Integer, _
                              ByVal Tap As String, ByVal dB As Integer, ByVal Sqft As Integer, _
                              Optional ByVal TotalSpeakers As Integer = 0, Optional ByVal SubWooferRatio As Integer = 0, _
                              Optional ByVal SubWooferRationMultiplier As Integer = 1, Optional ByVal SubWooferRatioLoud As Integer = 0, _
                              Optional ByVal SubWooferRationMultiplierLoud As Integer = 1)
            Dim NewSpeaker As New ClsSpeaker(Model, SubModel, LowImp, CeilingHeight, Tap, dB, Sqft, TotalSpeakers, SubWooferRatio, _
                                             SubWooferRationMultiplier, SubWooferRatioLoud, SubWooferRationMultiplierLoud)
            ' The array grows by ten slots only when the next index is past its end. For the 33
            ' catalog rows, the upper bound goes from 0 to 10 on the 2nd add, to 20 on the 12th,
            ' to 30 on the 22nd and to 40 on the 32nd. Slots 33 to 40 stay empty (Nothing), and
            ' that is why enumeration stops at UpperBnd.
            If UpperBnd > UBound(mSpeakers) Then ReDim Preserve mSpeakers(UBound(mSpeakers) + 10)
            mSpeakers(UpperBnd) = NewSpeaker
            UpperBnd += 1
        End Sub

        ''' <summary>
        ''' Before the first MoveNext, ptr is -1 and this read throws IndexOutOfRangeException. Once
        ''' MoveNext has returned False, it returns an empty slot (Nothing), or throws if ptr has
        ''' run past the array.
        ''' </summary>
        Public ReadOnly Property Current() As Object Implements System.Collections.IEnumerator.Current
            Get
                Return mSpeakers(ptr)
            End Get
        End Property
        ' INTERFACE for enumeration
        Public Function MoveNext() As Boolean Implements System.Collections.IEnumerator.MoveNext
            ' ptr grows on every call, even past the end. Once ptr reaches UpperBnd, the function
            ' ends without a Return and so yields Boolean's default, False. With 33 speakers it
            ' returns True on calls 1 to 33 (ptr 0 to 32) and False from the 34th call on.
            ptr += 1
            If ptr < UpperBnd Then
                Return True
            End If
        End Function

        ''' <summary>
        ''' Affects only ptr, the position used by direct calls to MoveNext and Current, and not
        ''' enumerators already handed out by GetEnumerator.
        ''' </summary>
        Public Sub Reset() Implements System.Collections.IEnumerator.Reset
            ptr = -1
        End Sub

        ''' <summary>
        ''' The count and the array are both taken when GetEnumerator is called. Speakers added
        ''' while a loop runs are therefore not visited, and the empty trailing slots beyond
        ''' UpperBnd never reach the caller.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Each For Each gets its own position over the filled slots, so the list can be
            ' enumerated again without Reset.
            Return Linq.Enumerable.Take(mSpeakers, UpperBnd).GetEnumerator()
        End Function
    End Class
    '
    ' EoF CLASS ClsSpeakerModel
    '================================================================================

End Class
'
' EoF CLASS NewSubConfig
'================================================================================
