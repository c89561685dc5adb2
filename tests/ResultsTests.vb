''' <summary>
''' The rules by which NewSpkrConfig.GetResults picks the speakers for Step 5.
''' </summary>
Public Class ResultsTests
    Implements IDisposable

    ''' <summary>
    ''' Units are a shared global, and the constructor and Dispose reset them so that the metric
    ''' test cannot change the units the other tests see.
    ''' </summary>
    Public Sub New()
        Globals.Units = "english"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Globals.Units = "english"
    End Sub

    Private Function Results(ByVal dB As Integer, ByVal Area As Integer, ByVal Height As Double,
                             Optional ByVal LowOnly As Boolean = False, Optional ByVal LowAdd As Boolean = False) As List(Of NewSpkrConfig.ClsSpeaker)
        ' The height goes into Config5Ceiling, and the level and area go to GetResults; the second
        ' argument to GetResults is 1 in every test here.
        Dim Config As New NewSpkrConfig With {.Config5Ceiling = Height, .Config2_Low_only = LowOnly, .Config2_Low_add = LowAdd}
        Return Config.GetResults(dB, 1, Area).Cast(Of NewSpkrConfig.ClsSpeaker)().ToList()
    End Function

    <Fact>
    Public Sub LevelWindowWidensOnlyUntilASpeakerIsFound()
        ' 85 dB: the first window, 85 to 87, finds speakers.
        Dim At85 As List(Of NewSpkrConfig.ClsSpeaker) = Results(85, 1000, 10)
        Assert.NotEmpty(At85)
        Assert.All(At85, Sub(s) Assert.InRange(s.dB, 85, 87))
        ' 70 dB: nothing from 70 to 72, so the second window, up to 80.
        Dim At70 As List(Of NewSpkrConfig.ClsSpeaker) = Results(70, 1000, 10)
        Assert.NotEmpty(At70)
        Assert.All(At70, Sub(s) Assert.InRange(s.dB, 73, 80))
        ' 60 dB: nothing up to 70, so the third window, 59 to 82.
        Dim At60 As List(Of NewSpkrConfig.ClsSpeaker) = Results(60, 1000, 10)
        Assert.NotEmpty(At60)
        Assert.All(At60, Sub(s) Assert.InRange(s.dB, 71, 82))
        ' Nothing reaches 115 dB at 10 feet.
        Assert.Empty(Results(115, 1000, 10))
    End Sub

    <Fact>
    Public Sub LowImpedanceOnlyOrAddedToTheOthers()
        Dim Standard As List(Of NewSpkrConfig.ClsSpeaker) = Results(100, 1000, 10)
        Assert.NotEmpty(Standard)
        Assert.DoesNotContain(Standard, Function(s) s.LowImp)
        Dim Added As List(Of NewSpkrConfig.ClsSpeaker) = Results(100, 1000, 10, LowAdd:=True)
        ' With LowAdd the standard rows stay and the low-impedance rows come on top, so the count
        ' is the standard count plus the low-impedance rows found.
        Assert.Equal(Standard.Count + Added.Where(Function(s) s.LowImp).Count(), Added.Count)
        Assert.Contains(Added, Function(s) s.LowImp)
        Dim Only As List(Of NewSpkrConfig.ClsSpeaker) = Results(100, 1000, 10, LowOnly:=True)
        Assert.NotEmpty(Only)
        Assert.All(Only, Sub(s) Assert.True(s.LowImp))
        ' Low impedance only, at 85 dB or less, takes a last window up to 35 dB above.
        Dim OnlyAt60 As List(Of NewSpkrConfig.ClsSpeaker) = Results(60, 1000, 10, LowOnly:=True)
        Assert.NotEmpty(OnlyAt60)
        Assert.All(OnlyAt60, Sub(s)
                                 Assert.True(s.LowImp)
                                 ' The upper bound 95 is 60 + 35; the rows found start at 83.
                                 Assert.InRange(s.dB, 83, 95)
                             End Sub)
    End Sub

    <Fact>
    Public Sub CeilingHeightMustFitTheRoomsWholeFeet()
        Dim Between As List(Of NewSpkrConfig.ClsSpeaker) = Results(85, 1000, 9.5)
        ' A 9.5 foot room takes the rows for both neighbouring whole feet, 9 and 10; Distinct and
        ' OrderBy keep the check free of row order and row counts.
        Assert.Equal({9.0, 10.0}, Between.Select(Function(s) s.CeilingHeight).Distinct().OrderBy(Function(h) h))
        Dim Exact As List(Of NewSpkrConfig.ClsSpeaker) = Results(85, 1000, 9)
        Assert.NotEmpty(Exact)
        ' A whole-foot height takes only the rows for that height.
        Assert.All(Exact, Sub(s) Assert.Equal(9.0, s.CeilingHeight))
    End Sub

    <Fact>
    Public Sub EachTapHasOneRowAtEveryFootOfItsRange()
        ' Rows are grouped by model and tap, and each group's heights, in catalogue order, must
        ' rise one foot at a time: 8 9 10 passes, while 8 10 or 9 9 fails.
        For Each Tap As IGrouping(Of String, NewSpkrConfig.ClsSpeaker) In New NewSpkrConfig().Speakers.Cast(Of NewSpkrConfig.ClsSpeaker)().GroupBy(Function(s) s.Model & " " & s.Tap)
            Dim Feet As List(Of Integer) = Tap.Select(Function(s) CInt(s.CeilingHeight)).ToList()
            ' The failure message names the model, tap and heights, so the failing entry can be
            ' found.
            Assert.True(Enumerable.Range(Feet.First(), Feet.Count).SequenceEqual(Feet), Tap.Key & ": " & String.Join(" ", Feet))
        Next
    End Sub

    <Fact>
    Public Sub MetricRoomIsConvertedToFeet()
        ' The key includes TotalSpeakers, so the metric run must match the counts as well as the
        ' models.
        Dim Feet As List(Of String) = Results(85, 1076, 9).Select(Function(s) s.Model & " " & s.Tap & " x" & s.TotalSpeakers).OrderBy(Function(t) t).ToList()
        ' Set after the English run, so only the second call reads its area and height in meters.
        Globals.Units = "metric"
        ' 100 square meters are 1076 square feet, and 2.745 meters are 9 feet.
        Dim Meters As List(Of String) = Results(85, 100, 2.745).Select(Function(s) s.Model & " " & s.Tap & " x" & s.TotalSpeakers).OrderBy(Function(t) t).ToList()
        Assert.NotEmpty(Feet)
        Assert.Equal(Feet, Meters)
    End Sub

    <Fact>
    Public Sub SmallRoomStillNeedsOneSpeaker()
        Dim Small As List(Of NewSpkrConfig.ClsSpeaker) = Results(85, 10, 10)
        Assert.NotEmpty(Small)
        ' For 10 square feet every row still asks for one speaker, so the count does not drop to
        ' zero.
        Assert.All(Small, Sub(s) Assert.Equal(1, s.TotalSpeakers))
    End Sub

    <Fact>
    Public Sub CheapestTotalComesFirst()
        Dim Costs As List(Of Double) = Results(85, 1000, 10).Select(Function(s) s.Cost).ToList()
        Assert.True(Costs.Count > 1)
        ' The rows must come back already in ascending order of cost.
        Assert.Equal(Costs.OrderBy(Function(c) c), Costs)
    End Sub

End Class
