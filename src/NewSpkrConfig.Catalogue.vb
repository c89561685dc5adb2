Option Strict Off
Option Explicit On
Partial Public Class NewSpkrConfig

    '=================================CLASS CONSTRUCTOR AND VARIABLES================================================

    Public mConfigName As String = "" ' this can be something like a project name to assist the identification of outputs
    ''' <summary>
    ''' Nothing else in this file reads or writes either tolerance. A new instance therefore keeps
    ''' mLowTol at 0 and mHighTol at 2 until some caller changes them.
    ''' </summary>
    Public mLowTol As Integer = 0 'the tolerance below the 12-o-clock position to accomodate (ie if we limit from 2 hours down to 12 o'clock then this = 0)
    Public mHighTol As Integer = 2 'then tolerance above the 2-o-clock setting if not a multiple of 2 (ie 2 if we start from 2 but only list the 8-o-clock)
    ''' <summary>
    ''' Starts at 0, which the inline list calls undefined. The constructor never assigns it, so a
    ''' new instance holds no stage choice until a caller stores one of the codes 1 to 5.
    ''' </summary>
    Public mConfig2 As Integer = 0 '0=undefined,1=unknown stages,2=one stage only,3=two stages only,4=no unknown stages,5= two stages or more
    ''' <summary>
    ''' Both low-tolerance flags start False and stay False through construction. If a caller sets
    ''' both, the inline notes say mConfig2_Low_Only should win. These declarations do not apply
    ''' that precedence themselves, so the code that reads the flags must.
    ''' </summary>
    Public mConfig2_Low_add As Boolean = False 'don't add any other setting less than lowtol
    Public mConfig2_Low_Only As Boolean = False 'don't add anything other than the lowtol setting (should override config2_low_add)

    ''' <summary>
    ''' The integer code and mConfig3Text are separate fields with no link between them here. Code
    ''' that changes one must update the other to keep them describing the same choice.
    ''' </summary>
    Public mConfig3 As Integer = 0 '0=undefined, 1=In/Out, 2=centre-to-centre separation, 3=circumference-to-circumference clearnce
    Public mConfig3Text As String = ""

    ''' <summary>
    ''' Nothing in this file gives this field or its text anything other than these defaults.
    ''' </summary>
    Public mConfig4 As Integer = 0
    Public mConfig4Text As String = ""

    ''' <summary>
    ''' All three start at 0 and keep that value until a caller sets them.
    ''' </summary>
    Public mConfig5Len As Double = 0 '- length of rectangle or length or radius of line source
    ''' <summary>
    ''' Both are Doubles, so fractional dimensions are kept as given. At the default of 0 they
    ''' describe no size at all until a caller sets them.
    ''' </summary>
    Public mConfig5Width As Double = 0 'width of rectangle
    Public mConfig5Ceiling As Double = 0

    ''' <summary>
    ''' Private and only ever set to False in this file. It already starts False here, and the
    ''' constructor clears it again as its last step.
    ''' </summary>
    Private mResultsRefreshed As Boolean = False


    '--------------------------variables for the speaker models and details


    ''' <summary>
    ''' Builds the whole catalogue with one AddSpeaker call per model, tap and ceiling row. Rows are
    ''' grouped by model string and then by tap, and each group runs upward from the ceiling value 8
    ''' in the fifth argument. The third argument is True only on the first row of each group. The
    ''' fourth is True on the plain impedance rows ("8 ohm", "16 ohm") and False on the transformer
    ''' tap rows. Keep both patterns when adding or moving rows.
    ''' </summary>
    Public Sub New()
        ' This name and description belong to the one object. Every series below is added to it
        ' under its own model string, including the ones whose names have nothing to do with this
        ' label.
        mControl = New ClsSpeakerModel("Control26C/CT", "High/Medium sound level and High Ceilings")

        'Surface Mount models
        '8" Control series
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", True, False, 8, "6W tap", 91, 158, 0, 2, 1, 1, 1, 32)
        ' Level worked example (seventh argument) for this group. From the row at 8, each row is
        ' the 8 value less 20·log10((ceiling − 4)/4), rounded. At 12 that gives 91 − 6 = 85, and
        ' at 20 it gives 91 − 12 = 79. The eighth argument grows roughly with ((ceiling − 4)/4)²:
        ' 158 × 4 ≈ 631 at 12, and 158 × 16 ≈ 2528 against 2605 at 20, so the match is close
        ' rather than exact.
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 9, "6W tap", 89, 245, 0, 2, 1, 1, 1, 32)
        ' 88 at 10 is 3 below the row at 8. The eighth argument, 355, is 158 × (6/4)² ≈ 355.5, the
        ' closest fit to the square rule anywhere in this column.
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 10, "6W tap", 88, 355, 0, 2, 1, 1, 1, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 11, "6W tap", 87, 483, 0, 2, 1, 1, 1, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 12, "6W tap", 85, 631, 0, 2, 1, 1, 1, 32)
        ' 84 at 13 is 91 − 7, and 20·log10(9/4) ≈ 7.0, so this row matches the log rule from the
        ' row at 8 exactly. 798 sits just under 158 × (9/4)² ≈ 800.
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 13, "6W tap", 84, 798, 0, 2, 1, 1, 1, 32)
        ' At 14 the eighth argument is 1001, above 158 × (10/4)² ≈ 988. 798 at 13 and 1184 at 15
        ' keep the column rising, but not by an exact square.
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 14, "6W tap", 83, 1001, 0, 2, 1, 1, 1, 32)
        ' 82 at 15 is 91 − 9, and 20·log10(11/4) ≈ 8.8 rounds to 9. 1184 is below 158 × (11/4)² ≈
        ' 1195, so the column now falls under the rule after being above it at 14.
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 15, "6W tap", 82, 1184, 0, 2, 1, 1, 1, 32)
        ' Levels of 81 at 16 and 17 give a row-to-row drop of 0. Every tap group of this model
        ' repeats that step, so a new tap group should repeat it rather than smooth it away.
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 16, "6W tap", 81, 1419, 0, 2, 1, 1, 1, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 17, "6W tap", 81, 1644, 0, 2, 1, 1, 1, 32)
        ' 80 at 18 is 91 − 11, and 20·log10(14/4) ≈ 10.9, so the log rule still holds. 1932 is
        ' close to 158 × (14/4)² ≈ 1936.
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 18, "6W tap", 80, 1932, 0, 2, 1, 1, 1, 32)
        ' From 19 to 20 the eighth argument rises by 440 (2165 → 2605), against 233 from 18 to 19.
        ' Every column in this file that reaches 20 has this larger last step.
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 19, "6W tap", 80, 2165, 0, 2, 1, 1, 1, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 20, "6W tap", 79, 2605, 0, 2, 1, 1, 1, 32)

        ' Each halving of tap power takes 3 off every level in the group, because 10·log10(0.5) ≈
        ' −3. So 91 at 6W becomes 88 at 3W on the row at 8, and 79 becomes 76 on the row at 20.
        ' The eighth argument and the last argument stay the same across all tap groups of one
        ' model.
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", True, False, 8, "3W tap", 88, 158, 0, 8, 3, 4, 3, 32)
        ' 86 is 89, the 6W level at 9, less 3. The integers after the 0 change to 8, 3, 4, 3 for
        ' this tap. The eighth argument keeps the 6W column.
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 9, "3W tap", 86, 245, 0, 8, 3, 4, 3, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 10, "3W tap", 85, 355, 0, 8, 3, 4, 3, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 11, "3W tap", 84, 483, 0, 8, 3, 4, 3, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 12, "3W tap", 82, 631, 0, 8, 3, 4, 3, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 13, "3W tap", 81, 798, 0, 8, 3, 4, 3, 32)
        ' The 6W level at 14, 83, becomes 80 here. The eighth argument, 1001, is the same as in
        ' every other tap group of this model at this ceiling.
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 14, "3W tap", 80, 1001, 0, 8, 3, 4, 3, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 15, "3W tap", 79, 1184, 0, 8, 3, 4, 3, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 16, "3W tap", 78, 1419, 0, 8, 3, 4, 3, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 17, "3W tap", 78, 1644, 0, 8, 3, 4, 3, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 18, "3W tap", 77, 1932, 0, 8, 3, 4, 3, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 19, "3W tap", 77, 2165, 0, 8, 3, 4, 3, 32)
        ' This is the last 3W row, and 76 = 79 − 3 against the 6W row at 20. The next call starts
        ' a new tap group, so its third argument is True again.
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 20, "3W tap", 76, 2605, 0, 8, 3, 4, 3, 32)

        ' One more halving gives 88 − 3 = 85 on the row at 8. The row-to-row drops (2, 1, 1, 2, 1,
        ' 1, 1, 1, 0, 1, 0, 1) are the same as in the 6W group. A new tap can therefore be written
        ' by offsetting the 6W level column by a fixed amount.
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", True, False, 8, "1.5W tap", 85, 158, 0, 4, 1, 4, 2, 32)
        ' 83 = 86 − 3 against the 3W row at 9. The integers here are 4, 1, 4, 2, a third set for
        ' this model, so the four integers are not fixed by the model string alone.
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 9, "1.5W tap", 83, 245, 0, 4, 1, 4, 2, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 10, "1.5W tap", 82, 355, 0, 4, 1, 4, 2, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 11, "1.5W tap", 81, 483, 0, 4, 1, 4, 2, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 12, "1.5W tap", 79, 631, 0, 4, 1, 4, 2, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 13, "1.5W tap", 78, 798, 0, 4, 1, 4, 2, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 14, "1.5W tap", 77, 1001, 0, 4, 1, 4, 2, 32)
        ' 76 at 15 is 82 − 6 against the 6W row at the same ceiling, two halvings of tap power at
        ' 3 each.
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 15, "1.5W tap", 76, 1184, 0, 4, 1, 4, 2, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 16, "1.5W tap", 75, 1419, 0, 4, 1, 4, 2, 32)
        ' 75 repeats the level at 16, the same 0 step the 6W group has at 16 and 17 (81, 81).
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 17, "1.5W tap", 75, 1644, 0, 4, 1, 4, 2, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 18, "1.5W tap", 74, 1932, 0, 4, 1, 4, 2, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 19, "1.5W tap", 74, 2165, 0, 4, 1, 4, 2, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 20, "1.5W tap", 73, 2605, 0, 4, 1, 4, 2, 32)

        ' Again 3 below the 1.5W group: 82 on the row at 8 and 82 − 12 = 70 on the row at 20.
        ' These are the same end-to-end drops of 12 seen in the groups above.
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", True, False, 8, "0.75W tap (70V)", 82, 158, 0, 11, 2, 100, 37, 32)
        ' 80 = 83 − 3 against the 1.5W row at 9. The integers jump to 11, 2, 100, 37, the largest
        ' set in this model, and every row of the group carries the same four.
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 9, "0.75W tap (70V)", 80, 245, 0, 11, 2, 100, 37, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 10, "0.75W tap (70V)", 79, 355, 0, 11, 2, 100, 37, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 11, "0.75W tap (70V)", 78, 483, 0, 11, 2, 100, 37, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 12, "0.75W tap (70V)", 76, 631, 0, 11, 2, 100, 37, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 13, "0.75W tap (70V)", 75, 798, 0, 11, 2, 100, 37, 32)
        ' 74 at 14 is 83 − 9 against the 6W row. Going from 6W to 0.75W is three halvings at 3
        ' each.
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 14, "0.75W tap (70V)", 74, 1001, 0, 11, 2, 100, 37, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 15, "0.75W tap (70V)", 73, 1184, 0, 11, 2, 100, 37, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 16, "0.75W tap (70V)", 72, 1419, 0, 11, 2, 100, 37, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 17, "0.75W tap (70V)", 72, 1644, 0, 11, 2, 100, 37, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 18, "0.75W tap (70V)", 71, 1932, 0, 11, 2, 100, 37, 32)
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 19, "0.75W tap (70V)", 71, 2165, 0, 11, 2, 100, 37, 32)
        ' This is the last row for this model string. The next call changes the model string, so
        ' it carries True in the third argument.
        mControl.AddSpeaker("8124 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 20, "0.75W tap (70V)", 70, 2605, 0, 11, 2, 100, 37, 32)

        ' A new model string, so its first row carries True again. The eighth argument starts at
        ' 32 and follows the same square rule exactly here: 32 × (5/4)² = 50 at 9, 32 × (6/4)² =
        ' 72 at 10 and 32 × 4 = 128 at 12. The last argument, 43, is repeated on every row of this
        ' model.
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", True, False, 8, "6W tap", 95, 32, 0, 5, 4, 5, 8, 43)
        ' 93 = 95 − 2, the same first step of 2 as every tap group of the previous model. The
        ' row-to-row drops after it also match that model's groups.
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 9, "6W tap", 93, 50, 0, 5, 4, 5, 8, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 10, "6W tap", 92, 72, 0, 5, 4, 5, 8, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 11, "6W tap", 91, 98, 0, 5, 4, 5, 8, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 12, "6W tap", 89, 128, 0, 5, 4, 5, 8, 43)
        ' At 13 the square rule gives 32 × (9/4)² ≈ 162, against 161 here. This is the first row
        ' where this column leaves the exact rule.
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 13, "6W tap", 88, 161, 0, 5, 4, 5, 8, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 14, "6W tap", 87, 202, 0, 5, 4, 5, 8, 43)
        ' 239 here is against 32 × (11/4)² = 242. Each entry in this column is close to the
        ' previous model's entry divided by 4.94 (for example 1184 / 239 ≈ 4.95), so both columns
        ' bend the same way.
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 15, "6W tap", 86, 239, 0, 5, 4, 5, 8, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 16, "6W tap", 85, 287, 0, 5, 4, 5, 8, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 17, "6W tap", 85, 333, 0, 5, 4, 5, 8, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 18, "6W tap", 84, 391, 0, 5, 4, 5, 8, 43)
        ' 438 at 19 sits below 32 × (15/4)² = 450, and 527 at 20 sits above 512. The previous
        ' model's 2165 and 2605 show the same under-then-over shape.
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 19, "6W tap", 84, 438, 0, 5, 4, 5, 8, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 20, "6W tap", 83, 527, 0, 5, 4, 5, 8, 43)

        ' 95 − 3 = 92 on the row at 8. The four integers after the 0 (5, 3, 10, 12) differ from
        ' the 6W group's (5, 4, 5, 8) even though the model string is the same. They go with the
        ' tap group, not the model.
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", True, False, 8, "3W tap", 92, 32, 0, 5, 3, 10, 12, 43)
        ' 90 = 93 − 3 against the 6W row at 9. Every row of this group is exactly 3 below the 6W
        ' row at the same ceiling.
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 9, "3W tap", 90, 50, 0, 5, 3, 10, 12, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 10, "3W tap", 89, 72, 0, 5, 3, 10, 12, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 11, "3W tap", 88, 98, 0, 5, 3, 10, 12, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 12, "3W tap", 86, 128, 0, 5, 3, 10, 12, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 13, "3W tap", 85, 161, 0, 5, 3, 10, 12, 43)
        ' 84 at 14 goes with the eighth argument 202, which is above 32 × (10/4)² = 200, just as
        ' 1001 is above 988 in the previous model.
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 14, "3W tap", 84, 202, 0, 5, 3, 10, 12, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 15, "3W tap", 83, 239, 0, 5, 3, 10, 12, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 16, "3W tap", 82, 287, 0, 5, 3, 10, 12, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 17, "3W tap", 82, 333, 0, 5, 3, 10, 12, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 18, "3W tap", 81, 391, 0, 5, 3, 10, 12, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 19, "3W tap", 81, 438, 0, 5, 3, 10, 12, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 20, "3W tap", 80, 527, 0, 5, 3, 10, 12, 43)

        ' The eighth argument repeats the 6W column (32 … 527) row for row. Changing that column
        ' for one tap of this model leaves the other three groups out of step unless they are
        ' changed as well.
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", True, False, 8, "1.5W tap", 89, 32, 0, 5, 2, 5, 4, 43)
        ' 87 = 90 − 3. The integers 5, 2, 5, 4 are a third set for this model string, after 5, 4,
        ' 5, 8 and 5, 3, 10, 12.
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 9, "1.5W tap", 87, 50, 0, 5, 2, 5, 4, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 10, "1.5W tap", 86, 72, 0, 5, 2, 5, 4, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 11, "1.5W tap", 85, 98, 0, 5, 2, 5, 4, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 12, "1.5W tap", 83, 128, 0, 5, 2, 5, 4, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 13, "1.5W tap", 82, 161, 0, 5, 2, 5, 4, 43)
        ' 81 at 14 is 87 − 6 against the 6W row, for two halvings of tap power.
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 14, "1.5W tap", 81, 202, 0, 5, 2, 5, 4, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 15, "1.5W tap", 80, 239, 0, 5, 2, 5, 4, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 16, "1.5W tap", 79, 287, 0, 5, 2, 5, 4, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 17, "1.5W tap", 79, 333, 0, 5, 2, 5, 4, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 18, "1.5W tap", 78, 391, 0, 5, 2, 5, 4, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 19, "1.5W tap", 78, 438, 0, 5, 2, 5, 4, 43)
        ' 77 = 83 − 6 against the 6W row at 20, two halvings down. The group's own span is 89 − 77
        ' = 12.
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 20, "1.5W tap", 77, 527, 0, 5, 2, 5, 4, 43)

        ' 86 on the row at 8 is 89 − 3, and 74 on the row at 20 is 86 − 12. These are the same
        ' steps as the 0.75W group of the 8124 model.
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", True, False, 8, "0.75W tap (70V)", 86, 32, 0, 5, 1, 5, 2, 43)
        ' 84 = 87 − 3 against the 1.5W row at 9. The integers fall to 5, 1, 5, 2, and the last
        ' argument stays 43.
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 9, "0.75W tap (70V)", 84, 50, 0, 5, 1, 5, 2, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 10, "0.75W tap (70V)", 83, 72, 0, 5, 1, 5, 2, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 11, "0.75W tap (70V)", 82, 98, 0, 5, 1, 5, 2, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 12, "0.75W tap (70V)", 80, 128, 0, 5, 1, 5, 2, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 13, "0.75W tap (70V)", 79, 161, 0, 5, 1, 5, 2, 43)
        ' 78 = 87 − 9 against the 6W row at 14, three halvings from 6W to 0.75W.
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 14, "0.75W tap (70V)", 78, 202, 0, 5, 1, 5, 2, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 15, "0.75W tap (70V)", 77, 239, 0, 5, 1, 5, 2, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 16, "0.75W tap (70V)", 76, 287, 0, 5, 1, 5, 2, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 17, "0.75W tap (70V)", 76, 333, 0, 5, 1, 5, 2, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 18, "0.75W tap (70V)", 75, 391, 0, 5, 1, 5, 2, 43)
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 19, "0.75W tap (70V)", 75, 438, 0, 5, 1, 5, 2, 43)
        ' This is the last row for this model string. The next call opens a new series with True
        ' in both the third and fourth arguments, because its first group is an impedance group.
        mControl.AddSpeaker("8128 or 8138 (70V/100V, non-plenum)", "Control 19CST Subwoofer", False, False, 20, "0.75W tap (70V)", 74, 527, 0, 5, 1, 5, 2, 43)


        'Micro and MicroPlus Series Models loudspeaker models (5.25" woofers)
        mControl.AddSpeaker("Control 24C Micro", "Control 19CST Subwoofer", True, True, 8, "8 ohm", "92", 142, 0, 8, 1, 4, 1, 76)
        ' From this series on, the level is mostly passed as a quoted string such as "90" instead
        ' of a bare number. Option Strict Off lets either form compile and converts at the call.
        ' Both forms must therefore stay convertible to whatever type AddSpeaker declares, and a
        ' string that cannot be converted would only fail when this constructor runs. This model's
        ' rows stop at ceiling 13.
        mControl.AddSpeaker("Control 24C Micro", "Control 19CST Subwoofer", False, True, 9, "8 ohm", "90", 223, 0, 8, 1, 4, 1, 76)
        ' 89 at 10 is 3 below the row at 8, as in the earlier groups. The next step is where this
        ' series differs.
        mControl.AddSpeaker("Control 24C Micro", "Control 19CST Subwoofer", False, True, 10, "8 ohm", "89", 319, 0, 8, 1, 4, 1, 76)
        ' 87 at 11 is 5 below the row at 8, where the earlier groups of this file drop only 4 at
        ' 11 (91 → 87 in the first group). The eighth argument, 434, is 142 × (7/4)² ≈ 435.
        mControl.AddSpeaker("Control 24C Micro", "Control 19CST Subwoofer", False, True, 11, "8 ohm", "87", 434, 0, 8, 1, 4, 1, 76)
        mControl.AddSpeaker("Control 24C Micro", "Control 19CST Subwoofer", False, True, 12, "8 ohm", "86", 567, 0, 8, 1, 4, 1, 76)
        ' 730 at 13 is above 142 × (9/4)² ≈ 719. There are no rows above 13, so a ceiling of 14 or
        ' more has no row for this model string in this catalogue.
        mControl.AddSpeaker("Control 24C Micro", "Control 19CST Subwoofer", False, True, 13, "8 ohm", "85", 730, 0, 8, 1, 4, 1, 76)

        ' The eighth-argument column (142 … 730) is shared with the 8-ohm Micro rows. On the row
        ' at 8 the level sits 3 below them (92 → 89). The last argument is 81 here against 76
        ' there, because these are separate model strings.
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", True, False, 8, "8W tap", "89", 142, 0, 8, 1, 4, 1, 81)
        ' 87 = 90 − 3 against the 8-ohm row at 9. Every row of this group is 3 below the 8-ohm
        ' group at the same ceiling, with the same row-to-row drops of 2, 1, 2, 1, 1.
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 9, "8W tap", "87", 223, 0, 8, 1, 4, 1, 81)
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 10, "8W tap", "86", 319, 0, 8, 1, 4, 1, 81)
        ' 84 at 11 keeps the drop of 5 from the row at 8 that the 8-ohm group of this series has
        ' at 11.
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 11, "8W tap", "84", 434, 0, 8, 1, 4, 1, 81)
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 12, "8W tap", "83", 567, 0, 8, 1, 4, 1, 81)
        ' This is the last 8W row. The group stops at 13 like the impedance group, and the next
        ' group reuses the same four integers 8, 1, 4, 1.
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 13, "8W tap", "82", 730, 0, 8, 1, 4, 1, 81)

        ' 89 − 3 = 86 on the row at 8. Like every Micro group, this one ends at ceiling 13 with no
        ' rows above it.
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", True, False, 8, "4W tap", "86", 142, 0, 8, 1, 4, 1, 81)
        ' 84 = 87 − 3 against the 8W row at 9. Every argument except the tap label and the level
        ' matches the 8W group.
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 9, "4W tap", "84", 223, 0, 8, 1, 4, 1, 81)
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 10, "4W tap", "83", 319, 0, 8, 1, 4, 1, 81)
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 11, "4W tap", "81", 434, 0, 8, 1, 4, 1, 81)
        ' 80 = 83 − 3 against the 8W row at 12, and 86 − 6 against the 8-ohm row at 12, two steps
        ' of 3 below it.
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 12, "4W tap", "80", 567, 0, 8, 1, 4, 1, 81)
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 13, "4W tap", "79", 730, 0, 8, 1, 4, 1, 81)

        ' 83 = 86 − 3. The four integer arguments change to 10, 1, 5, 1 from this group, while the
        ' level and eighth-argument columns keep their pattern.
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", True, False, 8, "2W tap", "83", 142, 0, 10, 1, 5, 1, 81)
        ' 81 = 84 − 3 against the 4W row at 9. The last argument stays 81 on every row of this
        ' model string, even though the integers change in this group.
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 9, "2W tap", "81", 223, 0, 10, 1, 5, 1, 81)
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 10, "2W tap", "80", 319, 0, 10, 1, 5, 1, 81)
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 11, "2W tap", "78", 434, 0, 10, 1, 5, 1, 81)
        ' 77 at 12 is 86 − 9 against the 8-ohm row, three steps of 3 below it.
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 12, "2W tap", "77", 567, 0, 10, 1, 5, 1, 81)
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 13, "2W tap", "76", 730, 0, 10, 1, 5, 1, 81)

        ' The "70V systems only" note is part of the tap label text. Nothing in this file reads or
        ' acts on it. The level is 80 = 83 − 3.
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", True, False, 8, "1W tap (for 70V systems only)", "80", 142, 0, 10, 1, 5, 1, 81)
        ' 78 = 81 − 3 against the 2W row at 9. Only the tap label and the level differ from the 2W
        ' group.
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 9, "1W tap (for 70V systems only)", "78", 223, 0, 10, 1, 5, 1, 81)
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 10, "1W tap (for 70V systems only)", "77", 319, 0, 10, 1, 5, 1, 81)
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 11, "1W tap (for 70V systems only)", "75", 434, 0, 10, 1, 5, 1, 81)
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 12, "1W tap (for 70V systems only)", "74", 567, 0, 10, 1, 5, 1, 81)
        ' 73 closes this model string at 13. The next call opens a new model string, so its third
        ' argument is True again.
        mControl.AddSpeaker("Control 24CT Micro (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 13, "1W tap (for 70V systems only)", "73", 730, 0, 10, 1, 5, 1, 81)


        ' The last argument, 116, applies to every row of this model. The level starts at 93. Its
        ' row-to-row drops (2, 1, 2, 1, 1) are the same as the Micro groups because the
        ' eighth-argument column (142 … 730) is the same.
        mControl.AddSpeaker("Control 24CT MicroPlus (for 70V/100V systems)", "Control 19CST Subwoofer", True, False, 8, "25W tap", "93", 142, 0, 6, 1, 3, 1, 116)
        ' 91 = 93 − 2. At every ceiling from 8 to 13 the eighth argument is the same as in the two
        ' model strings just above.
        mControl.AddSpeaker("Control 24CT MicroPlus (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 9, "25W tap", "91", 223, 0, 6, 1, 3, 1, 116)
        mControl.AddSpeaker("Control 24CT MicroPlus (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 10, "25W tap", "90", 319, 0, 6, 1, 3, 1, 116)
        ' 88 at 11 is 5 below the row at 8, the same drop at 11 as the preceding groups of this
        ' series.
        mControl.AddSpeaker("Control 24CT MicroPlus (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 11, "25W tap", "88", 434, 0, 6, 1, 3, 1, 116)
        mControl.AddSpeaker("Control 24CT MicroPlus (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 12, "25W tap", "87", 567, 0, 6, 1, 3, 1, 116)
        ' 86 = 93 − 7 at 13. The last argument, 116, differs from the 76 and 81 of the two model
        ' strings above, even though the eighth-argument column is shared.
        mControl.AddSpeaker("Control 24CT MicroPlus (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 13, "25W tap", "86", 730, 0, 6, 1, 3, 1, 116)

        ' 25W down to 12W is close to a halving, since 10·log10(12/25) ≈ −3.2, rounded here to 3:
        ' 93 → 90 on the row at 8.
        mControl.AddSpeaker("Control 24CT MicroPlus (for 70V/100V systems)", "Control 19CST Subwoofer", True, False, 8, "12W tap", "90", 142, 0, 6, 1, 3, 1, 116)
        ' 88 = 91 − 3 against the 25W row at 9. The four integers 6, 1, 3, 1 are unchanged from
        ' the 25W group.
        mControl.AddSpeaker("Control 24CT MicroPlus (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 9, "12W tap", "88", 223, 0, 6, 1, 3, 1, 116)
        mControl.AddSpeaker("Control 24CT MicroPlus (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 10, "12W tap", "87", 319, 0, 6, 1, 3, 1, 116)
        mControl.AddSpeaker("Control 24CT MicroPlus (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 11, "12W tap", "85", 434, 0, 6, 1, 3, 1, 116)
        mControl.AddSpeaker("Control 24CT MicroPlus (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 12, "12W tap", "84", 567, 0, 6, 1, 3, 1, 116)
        ' 83 = 86 − 3 against the 25W row at 13, the last ceiling this model string has.
        mControl.AddSpeaker("Control 24CT MicroPlus (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 13, "12W tap", "83", 730, 0, 6, 1, 3, 1, 116)

        ' 87 = 90 − 3. The integers switch to 18, 2, 9, 2 for this tap only, while the other two
        ' MicroPlus groups use 6, 1, 3, 1.
        mControl.AddSpeaker("Control 24CT MicroPlus (for 70V/100V systems)", "Control 19CST Subwoofer", True, False, 8, "6W tap (for 70V systems only)", "87", 142, 0, 18, 2, 9, 2, 116)
        ' 85 = 88 − 3 against the 12W row at 9. 6W is exactly half of 12W, so this step of 3 is an
        ' exact halving, unlike the step from 25W to 12W.
        mControl.AddSpeaker("Control 24CT MicroPlus (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 9, "6W tap (for 70V systems only)", "85", 223, 0, 18, 2, 9, 2, 116)
        mControl.AddSpeaker("Control 24CT MicroPlus (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 10, "6W tap (for 70V systems only)", "84", 319, 0, 18, 2, 9, 2, 116)
        mControl.AddSpeaker("Control 24CT MicroPlus (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 11, "6W tap (for 70V systems only)", "82", 434, 0, 18, 2, 9, 2, 116)
        ' 81 at 12 is 87 − 6 against the 25W row at 12.
        mControl.AddSpeaker("Control 24CT MicroPlus (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 12, "6W tap (for 70V systems only)", "81", 567, 0, 18, 2, 9, 2, 116)
        ' This is the last row at 13 for this model string. The next call starts a model string
        ' whose groups run to 15.
        mControl.AddSpeaker("Control 24CT MicroPlus (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 13, "6W tap (for 70V systems only)", "80", 730, 0, 18, 2, 9, 2, 116)

        'Control 24 and Control 24T and Control 24C and Control 24CT (none CST versions with 8-inch rear chamber) loudspeaker models
        mControl.AddSpeaker("Control 24C", "Control 19CST Subwoofer", True, True, 8, "16 ohm", "96", 87, 0, 10, 2, 5, 2, 117)
        ' Impedance rows again, so the fourth argument is True. This model runs to ceiling 15. The
        ' eighth argument starts at 87 and only roughly follows the square rule: 87 × (5/4)² ≈ 136
        ' against 138 at 9, and 87 × 2.25 ≈ 196 against 198 at 10. Copy these figures rather than
        ' recompute them.
        mControl.AddSpeaker("Control 24C", "Control 19CST Subwoofer", False, True, 9, "16 ohm", "94", 138, 0, 10, 2, 5, 2, 117)
        ' 93 at 10 is 3 below the row at 8. The drops from the row at 8 follow the previous
        ' series: 2, 3, 5 at 9, 10, 11.
        mControl.AddSpeaker("Control 24C", "Control 19CST Subwoofer", False, True, 10, "16 ohm", "93", 198, 0, 10, 2, 5, 2, 117)
        ' 269 at 11 is against 87 × (7/4)² ≈ 266. The gap to the square rule widens at 12 (356
        ' against 348) and at 13 (453 against 440).
        mControl.AddSpeaker("Control 24C", "Control 19CST Subwoofer", False, True, 11, "16 ohm", "91", 269, 0, 10, 2, 5, 2, 117)
        mControl.AddSpeaker("Control 24C", "Control 19CST Subwoofer", False, True, 12, "16 ohm", "90", 356, 0, 10, 2, 5, 2, 117)
        ' 453 at 13 is also the eighth argument at ceiling 14 in the next 16-ohm series, and the
        ' 541 and 657 below match that series at 15 and 16. An edit to one column may need
        ' matching in the other.
        mControl.AddSpeaker("Control 24C", "Control 19CST Subwoofer", False, True, 13, "16 ohm", "89", 453, 0, 10, 2, 5, 2, 117)
        mControl.AddSpeaker("Control 24C", "Control 19CST Subwoofer", False, True, 14, "16 ohm", "88", 541, 0, 10, 2, 5, 2, 117)
        ' 88 at 15 repeats the level at 14, so the drop from the row at 8 is 8 here. The
        ' transformer model string below reaches a drop of 9 at 15 (95 → 86).
        mControl.AddSpeaker("Control 24C", "Control 19CST Subwoofer", False, True, 15, "16 ohm", "88", 657, 0, 10, 2, 5, 2, 117)

        ' On the row at 8 this is one below the 16-ohm Control 24C row (96 → 95). From here this
        ' model's taps step down by 3 each: 95, 92, 89, 86.
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", True, False, 8, "30W tap", "95", 87, 0, 10, 2, 5, 2, 128)
        ' 93 at 9 is 94 − 1 against the 16-ohm row, keeping the gap of 1 seen at 8.
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 9, "30W tap", "93", 138, 0, 10, 2, 5, 2, 128)
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 10, "30W tap", "92", 198, 0, 10, 2, 5, 2, 128)
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 11, "30W tap", "90", 269, 0, 10, 2, 5, 2, 128)
        ' 89 at 12 is one below the 90 of the 16-ohm group. The gap of 1 holds through 14 and
        ' grows to 2 at 15 (88 against 86).
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 12, "30W tap", "89", 356, 0, 10, 2, 5, 2, 128)
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 13, "30W tap", "88", 453, 0, 10, 2, 5, 2, 128)
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 14, "30W tap", "87", 541, 0, 10, 2, 5, 2, 128)
        ' 86 at 15 gives a last row-to-row drop of 1, where the 16-ohm group has a drop of 0
        ' between 14 and 15.
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 15, "30W tap", "86", 657, 0, 10, 2, 5, 2, 128)

        ' 92 = 95 − 3. The last argument stays 128 for every tap group of this model, and it
        ' differs from the 117 of the Control 24C rows.
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", True, False, 8, "15W tap", "92", 87, 0, 10, 2, 5, 2, 128)
        ' 90 = 93 − 3 against the 30W row at 9. Every row of this group is 3 below the 30W row at
        ' the same ceiling.
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 9, "15W tap", "90", 138, 0, 10, 2, 5, 2, 128)
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 10, "15W tap", "89", 198, 0, 10, 2, 5, 2, 128)
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 11, "15W tap", "87", 269, 0, 10, 2, 5, 2, 128)
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 12, "15W tap", "86", 356, 0, 10, 2, 5, 2, 128)
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 13, "15W tap", "85", 453, 0, 10, 2, 5, 2, 128)
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 14, "15W tap", "84", 541, 0, 10, 2, 5, 2, 128)
        ' 83 closes the 15W group. Its eighth argument, 657, matches the 30W and 16-ohm rows at
        ' 15.
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 15, "15W tap", "83", 657, 0, 10, 2, 5, 2, 128)

        ' The two smallest taps of this model switch their integer arguments to 8, 1, 4, 1. The
        ' two larger ones use 10, 2, 5, 2.
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", True, False, 8, "7.5W tap", "89", 73, 0, 8, 1, 4, 1, 128)
        ' From 9 on, the eighth argument returns to the 138 … 657 column of the larger taps. Only
        ' the row at 8 of this group and of the 3.7W group carries 73 instead of 87.
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 9, "7.5W tap", "87", 138, 0, 8, 1, 4, 1, 128)
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 10, "7.5W tap", "86", 198, 0, 8, 1, 4, 1, 128)
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 11, "7.5W tap", "84", 269, 0, 8, 1, 4, 1, 128)
        ' 83 at 12 is 89 − 6 against the 30W row, two halvings from 30W to 7.5W.
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 12, "7.5W tap", "83", 356, 0, 8, 1, 4, 1, 128)
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 13, "7.5W tap", "82", 453, 0, 8, 1, 4, 1, 128)
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 14, "7.5W tap", "81", 541, 0, 8, 1, 4, 1, 128)
        ' 80 at 15 keeps the drop of 9 from the row at 8 that the 30W and 15W groups also have at
        ' 15.
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 15, "7.5W tap", "80", 657, 0, 8, 1, 4, 1, 128)

        ' 3.7W is half of 7.5W, so the levels sit 3 lower than the 7.5W group on each matching
        ' row: 89 → 86 on the row at 8.
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", True, False, 8, "3.7W tap (for 70V systems only)", "86", 73, 0, 8, 1, 4, 1, 128)
        ' 84 = 87 − 3 against the 7.5W row at 9. The integers 8, 1, 4, 1 carry over unchanged from
        ' the 7.5W group.
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 9, "3.7W tap (for 70V systems only)", "84", 138, 0, 8, 1, 4, 1, 128)
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 10, "3.7W tap (for 70V systems only)", "83", 198, 0, 8, 1, 4, 1, 128)
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 11, "3.7W tap (for 70V systems only)", "81", 269, 0, 8, 1, 4, 1, 128)
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 12, "3.7W tap (for 70V systems only)", "80", 356, 0, 8, 1, 4, 1, 128)
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 13, "3.7W tap (for 70V systems only)", "79", 453, 0, 8, 1, 4, 1, 128)
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 14, "3.7W tap (for 70V systems only)", "78", 541, 0, 8, 1, 4, 1, 128)
        ' 77 closes this model string at 15. The next call starts a series whose groups reach 20.
        mControl.AddSpeaker("Control 24CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 15, "3.7W tap (for 70V systems only)", "77", 657, 0, 8, 1, 4, 1, 128)

        'Control 26, Control 26C, Control 26CT loudspeaker models
        mControl.AddSpeaker("Control 26C", "Control 19CST Subwoofer", True, True, 8, "16 ohm", "102", 73, 0, 6, 2, 3, 2, 152)
        ' The level on the row at 8 is 102, and the eighth argument starts at 73. The square rule
        ' holds closely: 73 × (5/4)² ≈ 114 against 113 at 9, and 73 × 4 = 292 against 287 at 12.
        ' Unlike the Control 24 models, this model runs all the way to ceiling 20.
        mControl.AddSpeaker("Control 26C", "Control 19CST Subwoofer", False, True, 9, "16 ohm", "100", 113, 0, 6, 2, 3, 2, 152)
        ' 164 at 10 is 73 × 2.25 ≈ 164, an exact fit to the square rule. So are 370 at 13 (73 ×
        ' (9/4)² ≈ 370) and 657 at 16 (73 × 9).
        mControl.AddSpeaker("Control 26C", "Control 19CST Subwoofer", False, True, 10, "16 ohm", "99", 164, 0, 6, 2, 3, 2, 152)
        ' 97 at 11 is 5 below the row at 8, the same drop as the previous two series, not the 4 of
        ' the first groups in this file.
        mControl.AddSpeaker("Control 26C", "Control 19CST Subwoofer", False, True, 11, "16 ohm", "97", 223, 0, 6, 2, 3, 2, 152)
        mControl.AddSpeaker("Control 26C", "Control 19CST Subwoofer", False, True, 12, "16 ohm", "96", 287, 0, 6, 2, 3, 2, 152)
        mControl.AddSpeaker("Control 26C", "Control 19CST Subwoofer", False, True, 13, "16 ohm", "95", 370, 0, 6, 2, 3, 2, 152)
        mControl.AddSpeaker("Control 26C", "Control 19CST Subwoofer", False, True, 14, "16 ohm", "94", 453, 0, 6, 2, 3, 2, 152)
        mControl.AddSpeaker("Control 26C", "Control 19CST Subwoofer", False, True, 15, "16 ohm", "93", 541, 0, 6, 2, 3, 2, 152)
        ' 92 repeats at 16 and 17, and 91 at 18 and 19. The drops from the row at 8 over 16 to 20
        ' are 10, 10, 11, 11, 12.
        mControl.AddSpeaker("Control 26C", "Control 19CST Subwoofer", False, True, 16, "16 ohm", "92", 657, 0, 6, 2, 3, 2, 152)
        mControl.AddSpeaker("Control 26C", "Control 19CST Subwoofer", False, True, 17, "16 ohm", "92", 772, 0, 6, 2, 3, 2, 152)
        ' 918 at 18 is above 73 × (14/4)² ≈ 894, the largest gap to the rule in this column. The
        ' remaining rows stay above the rule: 1041 against ≈ 1027 and 1189 against 1168.
        mControl.AddSpeaker("Control 26C", "Control 19CST Subwoofer", False, True, 18, "16 ohm", "91", 918, 0, 6, 2, 3, 2, 152)
        mControl.AddSpeaker("Control 26C", "Control 19CST Subwoofer", False, True, 19, "16 ohm", "91", 1041, 0, 6, 2, 3, 2, 152)
        mControl.AddSpeaker("Control 26C", "Control 19CST Subwoofer", False, True, 20, "16 ohm", "90", 1189, 0, 6, 2, 3, 2, 152)

        ' One below the 16-ohm Control 26C row (102 → 101) on the row at 8. The remaining taps
        ' then step down by 3: 101, 98, 95, 92. The last argument is 172 for every Control 26CT
        ' row.
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", True, False, 8, "60W tap", "101", 73, 0, 2, 1, 1, 1, 172)
        ' 99 = 100 − 1 against the 16-ohm row at 9. The integers here are 2, 1, 1, 1, not the 6,
        ' 2, 3, 2 of the impedance group.
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 9, "60W tap", "99", 113, 0, 2, 1, 1, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 10, "60W tap", "98", 164, 0, 2, 1, 1, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 11, "60W tap", "96", 223, 0, 2, 1, 1, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 12, "60W tap", "95", 287, 0, 2, 1, 1, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 13, "60W tap", "94", 370, 0, 2, 1, 1, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 14, "60W tap", "93", 453, 0, 2, 1, 1, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 15, "60W tap", "92", 541, 0, 2, 1, 1, 1, 172)
        ' 92 at 16 equals the 16-ohm level at 16, so the gap of 1 to the impedance group closes
        ' here. It returns at 17 (91 against 92).
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 16, "60W tap", "92", 657, 0, 2, 1, 1, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 17, "60W tap", "91", 772, 0, 2, 1, 1, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 18, "60W tap", "90", 918, 0, 2, 1, 1, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 19, "60W tap", "90", 1041, 0, 2, 1, 1, 1, 172)
        ' 89 at 20 is 101 − 12, the same end drop as the impedance group, even though the row at
        ' 16 differs.
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 20, "60W tap", "89", 1189, 0, 2, 1, 1, 1, 172)

        ' 98 = 101 − 3. This group shares the integers 2, 1, 1, 1 with the 60W group.
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", True, False, 8, "30W tap", "98", 73, 0, 2, 1, 1, 1, 172)
        ' 96 = 99 − 3 against the 60W row at 9. This group is 3 below the 60W group on every row,
        ' including the pair 92 → 89 at 16.
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 9, "30W tap", "96", 113, 0, 2, 1, 1, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 10, "30W tap", "95", 164, 0, 2, 1, 1, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 11, "30W tap", "93", 223, 0, 2, 1, 1, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 12, "30W tap", "92", 287, 0, 2, 1, 1, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 13, "30W tap", "91", 370, 0, 2, 1, 1, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 14, "30W tap", "90", 453, 0, 2, 1, 1, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 15, "30W tap", "89", 541, 0, 2, 1, 1, 1, 172)
        ' 89 repeats the level at 15, the same 0 step that the 60W group has between 15 and 16.
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 16, "30W tap", "89", 657, 0, 2, 1, 1, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 17, "30W tap", "88", 772, 0, 2, 1, 1, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 18, "30W tap", "87", 918, 0, 2, 1, 1, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 19, "30W tap", "87", 1041, 0, 2, 1, 1, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 20, "30W tap", "86", 1189, 0, 2, 1, 1, 1, 172)

        ' 95 = 98 − 3. The integers change to 4, 1, 2, 1 for the two smallest taps of this model.
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", True, False, 8, "15W tap", "95", 73, 0, 4, 1, 2, 1, 172)
        ' 93 = 96 − 3 against the 30W row at 9.
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 9, "15W tap", "93", 113, 0, 4, 1, 2, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 10, "15W tap", "92", 164, 0, 4, 1, 2, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 11, "15W tap", "90", 223, 0, 4, 1, 2, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 12, "15W tap", "89", 287, 0, 4, 1, 2, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 13, "15W tap", "88", 370, 0, 4, 1, 2, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 14, "15W tap", "87", 453, 0, 4, 1, 2, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 15, "15W tap", "86", 541, 0, 4, 1, 2, 1, 172)
        ' 85 at 16 is 4 below the 30W row (89), not 3. From 16 on this group follows the impedance
        ' group's steps, with 0 between 16 and 17, rather than the steps of the 60W and 30W
        ' groups.
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 16, "15W tap", "85", 657, 0, 4, 1, 2, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 17, "15W tap", "85", 772, 0, 4, 1, 2, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 18, "15W tap", "84", 918, 0, 4, 1, 2, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 19, "15W tap", "84", 1041, 0, 4, 1, 2, 1, 172)
        ' 83 at 20 is again 3 below the 30W row (86), so the gap of 4 occurs only at 16.
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 20, "15W tap", "83", 1189, 0, 4, 1, 2, 1, 172)

        ' 92 = 95 − 3 on the row at 8, down to 92 − 12 = 80 on the row at 20, the same 12 drop as
        ' in the groups above.
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", True, False, 8, "7.5W tap (for 70V systems only)", "92", 73, 0, 4, 1, 2, 1, 172)
        ' 90 = 93 − 3 against the 15W row at 9. The integers 4, 1, 2, 1 are shared with the 15W
        ' group.
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 9, "7.5W tap (for 70V systems only)", "90", 113, 0, 4, 1, 2, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 10, "7.5W tap (for 70V systems only)", "89", 164, 0, 4, 1, 2, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 11, "7.5W tap (for 70V systems only)", "87", 223, 0, 4, 1, 2, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 12, "7.5W tap (for 70V systems only)", "86", 287, 0, 4, 1, 2, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 13, "7.5W tap (for 70V systems only)", "85", 370, 0, 4, 1, 2, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 14, "7.5W tap (for 70V systems only)", "84", 453, 0, 4, 1, 2, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 15, "7.5W tap (for 70V systems only)", "83", 541, 0, 4, 1, 2, 1, 172)
        ' 82 at 16 is 3 below the 15W row. This group keeps the 15W group's row-to-row steps,
        ' including the 0 between 16 and 17.
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 16, "7.5W tap (for 70V systems only)", "82", 657, 0, 4, 1, 2, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 17, "7.5W tap (for 70V systems only)", "82", 772, 0, 4, 1, 2, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 18, "7.5W tap (for 70V systems only)", "81", 918, 0, 4, 1, 2, 1, 172)
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 19, "7.5W tap (for 70V systems only)", "81", 1041, 0, 4, 1, 2, 1, 172)
        ' This is the last row of this model string. The next series changes the second argument
        ' as well as the model string.
        mControl.AddSpeaker("Control 26CT (for 70V/100V systems)", "Control 19CST Subwoofer", False, False, 20, "7.5W tap (for 70V systems only)", "80", 1189, 0, 4, 1, 2, 1, 172)

        'Control 47C, 47CP only variants
        mControl.AddSpeaker("Control 47C/T (8 ohms)", "Control 40CS/T Subwoofer", True, True, 8, "8 ohm", "105", 87, 0, 2, 1, 1, 1, 250)
        ' The second argument changes to "Control 40CS/T Subwoofer" for this and the next two
        ' series. The last argument, 250, is shared by every Control 47C/T and Control 47LP row.
        mControl.AddSpeaker("Control 47C/T (8 ohms)", "Control 40CS/T Subwoofer", False, True, 9, "8 ohm", "103", 136, 0, 2, 1, 1, 1, 250)
        ' 102 = 105 − 3, and 195 here is against 87 × 2.25 ≈ 196. This column starts at 87 like an
        ' earlier 16-ohm series, but its later values differ (136 at 9 against 138).
        mControl.AddSpeaker("Control 47C/T (8 ohms)", "Control 40CS/T Subwoofer", False, True, 10, "8 ohm", "102", 195, 0, 2, 1, 1, 1, 250)
        ' 100 at 11 is 5 below the row at 8. The transformer groups of this series drop only 4 at
        ' 11, so their level equals this one at 11 (100).
        mControl.AddSpeaker("Control 47C/T (8 ohms)", "Control 40CS/T Subwoofer", False, True, 11, "8 ohm", "100", 267, 0, 2, 1, 1, 1, 250)
        mControl.AddSpeaker("Control 47C/T (8 ohms)", "Control 40CS/T Subwoofer", False, True, 12, "8 ohm", "99", 347, 0, 2, 1, 1, 1, 250)
        mControl.AddSpeaker("Control 47C/T (8 ohms)", "Control 40CS/T Subwoofer", False, True, 13, "8 ohm", "98", 440, 0, 2, 1, 1, 1, 250)
        ' 552 at 14 is against 87 × (10/4)² ≈ 544. Like 1001 and 202 in the first two models'
        ' columns, it sits a little above the square rule at 14.
        mControl.AddSpeaker("Control 47C/T (8 ohms)", "Control 40CS/T Subwoofer", False, True, 14, "8 ohm", "97", 552, 0, 2, 1, 1, 1, 250)
        mControl.AddSpeaker("Control 47C/T (8 ohms)", "Control 40CS/T Subwoofer", False, True, 15, "8 ohm", "96", 653, 0, 2, 1, 1, 1, 250)
        mControl.AddSpeaker("Control 47C/T (8 ohms)", "Control 40CS/T Subwoofer", False, True, 16, "8 ohm", "95", 782, 0, 2, 1, 1, 1, 250)
        mControl.AddSpeaker("Control 47C/T (8 ohms)", "Control 40CS/T Subwoofer", False, True, 17, "8 ohm", "95", 906, 0, 2, 1, 1, 1, 250)
        mControl.AddSpeaker("Control 47C/T (8 ohms)", "Control 40CS/T Subwoofer", False, True, 18, "8 ohm", "94", 1065, 0, 2, 1, 1, 1, 250)
        mControl.AddSpeaker("Control 47C/T (8 ohms)", "Control 40CS/T Subwoofer", False, True, 19, "8 ohm", "94", 1194, 0, 2, 1, 1, 1, 250)
        ' 1436 at 20 is about 2.72 times the 527 at 20 of the second model in this file. The ratio
        ' stays between 2.70 and 2.74 on every row, so this column has the same shape as that one,
        ' scaled.
        mControl.AddSpeaker("Control 47C/T (8 ohms)", "Control 40CS/T Subwoofer", False, True, 20, "8 ohm", "93", 1436, 0, 2, 1, 1, 1, 250)

        ' One below the 8-ohm row on the row at 8 (105 → 104). The other taps then step down by 3
        ' as in the Control 24 and Control 26 series.
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", True, False, 8, "60W tap", "104", 87, 0, 5, 2, 5, 4, 250)
        ' 102 = 103 − 1 against the 8-ohm row at 9.
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 9, "60W tap", "102", 136, 0, 5, 2, 5, 4, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 10, "60W tap", "101", 195, 0, 5, 2, 5, 4, 250)
        ' 100 at 11 equals the 8-ohm level at 11, because this group drops 4 from its row at 8
        ' where the impedance group drops 5. The gap of 1 returns at 12 (98 against 99).
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 11, "60W tap", "100", 267, 0, 5, 2, 5, 4, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 12, "60W tap", "98", 347, 0, 5, 2, 5, 4, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 13, "60W tap", "97", 440, 0, 5, 2, 5, 4, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 14, "60W tap", "96", 552, 0, 5, 2, 5, 4, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 15, "60W tap", "95", 653, 0, 5, 2, 5, 4, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 16, "60W tap", "94", 782, 0, 5, 2, 5, 4, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 17, "60W tap", "94", 906, 0, 5, 2, 5, 4, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 18, "60W tap", "93", 1065, 0, 5, 2, 5, 4, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 19, "60W tap", "93", 1194, 0, 5, 2, 5, 4, 250)
        ' 92 at 20 is 93 − 1, the same gap as at 8. The integers 5, 2, 5, 4 differ from the 2, 1,
        ' 1, 1 of the impedance group.
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 20, "60W tap", "92", 1436, 0, 5, 2, 5, 4, 250)

        ' 104 − 3 = 101. The integers 10, 3, 5, 3 are this tap's own. The same set appears on the
        ' 30W rows of Control 47LP and Control 47HC.
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", True, False, 8, "30W tap", "101", 87, 0, 10, 3, 5, 3, 250)
        ' 99 = 102 − 3 against the 60W row at 9. Each row of this group is 3 below the 60W row at
        ' the same ceiling.
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 9, "30W tap", "99", 136, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 10, "30W tap", "98", 195, 0, 10, 3, 5, 3, 250)
        ' 97 at 11 keeps the drop of 4 from the row at 8 that the 60W group has at 11.
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 11, "30W tap", "97", 267, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 12, "30W tap", "95", 347, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 13, "30W tap", "94", 440, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 14, "30W tap", "93", 552, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 15, "30W tap", "92", 653, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 16, "30W tap", "91", 782, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 17, "30W tap", "91", 906, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 18, "30W tap", "90", 1065, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 19, "30W tap", "90", 1194, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 20, "30W tap", "89", 1436, 0, 10, 3, 5, 3, 250)

        ' 101 − 3 = 98. The integers are 5, 1, 5, 2, the same set used by the 15W rows of the
        ' other two Control 47 series.
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", True, False, 8, "15W tap", "98", 87, 0, 5, 1, 5, 2, 250)
        ' 96 = 99 − 3 against the 30W row at 9.
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 9, "15W tap", "96", 136, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 10, "15W tap", "95", 195, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 11, "15W tap", "94", 267, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 12, "15W tap", "92", 347, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 13, "15W tap", "91", 440, 0, 5, 1, 5, 2, 250)
        ' 90 at 14 is 96 − 6 against the 60W row, two halvings from 60W to 15W.
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 14, "15W tap", "90", 552, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 15, "15W tap", "89", 653, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 16, "15W tap", "88", 782, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 17, "15W tap", "88", 906, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 18, "15W tap", "87", 1065, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 19, "15W tap", "87", 1194, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V/100V)", "Control 40CS/T Subwoofer", False, False, 20, "15W tap", "86", 1436, 0, 5, 1, 5, 2, 250)

        ' This tap goes in under its own model string, "(70V only)". Most other series keep one
        ' model string and put the 70V note in the tap label instead.
        mControl.AddSpeaker("Control 47C/T (70V only)", "Control 40CS/T Subwoofer", True, False, 8, "7.5W tap", "95", 87, 0, 10, 1, 10, 2, 250)
        ' 93 = 96 − 3 against the 15W row at 9, even though this row sits under a separate model
        ' string. The integers 10, 1, 10, 2 appear only on the 7.5W groups of the three series
        ' that share this second argument.
        mControl.AddSpeaker("Control 47C/T (70V only)", "Control 40CS/T Subwoofer", False, False, 9, "7.5W tap", "93", 136, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V only)", "Control 40CS/T Subwoofer", False, False, 10, "7.5W tap", "92", 195, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V only)", "Control 40CS/T Subwoofer", False, False, 11, "7.5W tap", "91", 267, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V only)", "Control 40CS/T Subwoofer", False, False, 12, "7.5W tap", "89", 347, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V only)", "Control 40CS/T Subwoofer", False, False, 13, "7.5W tap", "88", 440, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V only)", "Control 40CS/T Subwoofer", False, False, 14, "7.5W tap", "87", 552, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V only)", "Control 40CS/T Subwoofer", False, False, 15, "7.5W tap", "86", 653, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V only)", "Control 40CS/T Subwoofer", False, False, 16, "7.5W tap", "85", 782, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V only)", "Control 40CS/T Subwoofer", False, False, 17, "7.5W tap", "85", 906, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V only)", "Control 40CS/T Subwoofer", False, False, 18, "7.5W tap", "84", 1065, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47C/T (70V only)", "Control 40CS/T Subwoofer", False, False, 19, "7.5W tap", "84", 1194, 0, 10, 1, 10, 2, 250)
        ' 83 at 20 is 92 − 9 against the 60W row at 20. That is three halvings from 60W to 7.5W,
        ' even across the change of model string.
        mControl.AddSpeaker("Control 47C/T (70V only)", "Control 40CS/T Subwoofer", False, False, 20, "7.5W tap", "83", 1436, 0, 10, 1, 10, 2, 250)

        'Control 47LP and Control 47CP (with 8-inch rear chamber) loudspeaker models
        mControl.AddSpeaker("Control 47LP (8 ohms)", "Control 40CS/T Subwoofer", True, True, 8, "8 ohm", 105, 87, 0, 2, 1, 1, 1, 250)
        ' Every argument except the model string repeats the Control 47C/T (8 ohms) group row for
        ' row. The first row passes 105 as a bare number while the rest pass quoted strings. The
        ' conversion noted above covers both forms.
        mControl.AddSpeaker("Control 47LP (8 ohms)", "Control 40CS/T Subwoofer", False, True, 9, "8 ohm", "103", 136, 0, 2, 1, 1, 1, 250)
        ' From 9 on, the level is quoted again. The values are those of the matching 8-ohm rows of
        ' the previous series, from 103 at 9 down to 93 at 20.
        mControl.AddSpeaker("Control 47LP (8 ohms)", "Control 40CS/T Subwoofer", False, True, 10, "8 ohm", "102", 195, 0, 2, 1, 1, 1, 250)
        mControl.AddSpeaker("Control 47LP (8 ohms)", "Control 40CS/T Subwoofer", False, True, 11, "8 ohm", "100", 267, 0, 2, 1, 1, 1, 250)
        mControl.AddSpeaker("Control 47LP (8 ohms)", "Control 40CS/T Subwoofer", False, True, 12, "8 ohm", "99", 347, 0, 2, 1, 1, 1, 250)
        mControl.AddSpeaker("Control 47LP (8 ohms)", "Control 40CS/T Subwoofer", False, True, 13, "8 ohm", "98", 440, 0, 2, 1, 1, 1, 250)
        mControl.AddSpeaker("Control 47LP (8 ohms)", "Control 40CS/T Subwoofer", False, True, 14, "8 ohm", "97", 552, 0, 2, 1, 1, 1, 250)
        ' 653 at 15 matches the previous series at 15, as every eighth argument in this group
        ' does.
        mControl.AddSpeaker("Control 47LP (8 ohms)", "Control 40CS/T Subwoofer", False, True, 15, "8 ohm", "96", 653, 0, 2, 1, 1, 1, 250)
        mControl.AddSpeaker("Control 47LP (8 ohms)", "Control 40CS/T Subwoofer", False, True, 16, "8 ohm", "95", 782, 0, 2, 1, 1, 1, 250)
        mControl.AddSpeaker("Control 47LP (8 ohms)", "Control 40CS/T Subwoofer", False, True, 17, "8 ohm", "95", 906, 0, 2, 1, 1, 1, 250)
        mControl.AddSpeaker("Control 47LP (8 ohms)", "Control 40CS/T Subwoofer", False, True, 18, "8 ohm", "94", 1065, 0, 2, 1, 1, 1, 250)
        mControl.AddSpeaker("Control 47LP (8 ohms)", "Control 40CS/T Subwoofer", False, True, 19, "8 ohm", "94", 1194, 0, 2, 1, 1, 1, 250)
        ' A change to any level or eighth argument here leaves this group out of step with the
        ' matching 8-ohm group of the previous series unless that group is changed too.
        mControl.AddSpeaker("Control 47LP (8 ohms)", "Control 40CS/T Subwoofer", False, True, 20, "8 ohm", "93", 1436, 0, 2, 1, 1, 1, 250)

        ' Mirrors the Control 47C/T 60W group row for row. Here too only the first row's level is
        ' unquoted.
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", True, False, 8, "60W tap", 104, 87, 0, 5, 2, 5, 4, 250)
        ' 102 at 9 matches the previous series' 60W row. Only the model string differs, and the
        ' last argument, 250, is shared.
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 9, "60W tap", "102", 136, 0, 5, 2, 5, 4, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 10, "60W tap", "101", 195, 0, 5, 2, 5, 4, 250)
        ' 100 at 11 equals the 8-ohm level at 11 of this series, the same meeting point as in the
        ' previous series.
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 11, "60W tap", "100", 267, 0, 5, 2, 5, 4, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 12, "60W tap", "98", 347, 0, 5, 2, 5, 4, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 13, "60W tap", "97", 440, 0, 5, 2, 5, 4, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 14, "60W tap", "96", 552, 0, 5, 2, 5, 4, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 15, "60W tap", "95", 653, 0, 5, 2, 5, 4, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 16, "60W tap", "94", 782, 0, 5, 2, 5, 4, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 17, "60W tap", "94", 906, 0, 5, 2, 5, 4, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 18, "60W tap", "93", 1065, 0, 5, 2, 5, 4, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 19, "60W tap", "93", 1194, 0, 5, 2, 5, 4, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 20, "60W tap", "92", 1436, 0, 5, 2, 5, 4, 250)

        ' Mirrors the Control 47C/T 30W group. The level is 104 − 3 = 101 on the row at 8.
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", True, False, 8, "30W tap", 101, 87, 0, 10, 3, 5, 3, 250)
        ' 99 = 102 − 3 against the 60W row at 9. The integers 10, 3, 5, 3 repeat the previous
        ' series' 30W rows.
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 9, "30W tap", "99", 136, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 10, "30W tap", "98", 195, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 11, "30W tap", "97", 267, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 12, "30W tap", "95", 347, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 13, "30W tap", "94", 440, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 14, "30W tap", "93", 552, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 15, "30W tap", "92", 653, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 16, "30W tap", "91", 782, 0, 10, 3, 5, 3, 250)
        ' 91 at 17 repeats the level at 16. Every 30W group with this second argument has this 0
        ' step between 16 and 17.
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 17, "30W tap", "91", 906, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 18, "30W tap", "90", 1065, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 19, "30W tap", "90", 1194, 0, 10, 3, 5, 3, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 20, "30W tap", "89", 1436, 0, 10, 3, 5, 3, 250)

        ' Mirrors the Control 47C/T 15W group. The level is 101 − 3 = 98 on the row at 8.
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", True, False, 8, "15W tap", 98, 87, 0, 5, 1, 5, 2, 250)
        ' 96 = 99 − 3 against the 30W row at 9.
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 9, "15W tap", "96", 136, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 10, "15W tap", "95", 195, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 11, "15W tap", "94", 267, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 12, "15W tap", "92", 347, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 13, "15W tap", "91", 440, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 14, "15W tap", "90", 552, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 15, "15W tap", "89", 653, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 16, "15W tap", "88", 782, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 17, "15W tap", "88", 906, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 18, "15W tap", "87", 1065, 0, 5, 1, 5, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 19, "15W tap", "87", 1194, 0, 5, 1, 5, 2, 250)
        ' 86 at 20 closes the last group under this model string. The 7.5W group follows under its
        ' own model string.
        mControl.AddSpeaker("Control 47LP (70V/100V)", "Control 40CS/T Subwoofer", False, False, 20, "15W tap", "86", 1436, 0, 5, 1, 5, 2, 250)

        ' Like the Control 47C/T, this smallest tap goes in under a separate "(70V only)" model
        ' string, and it has the same figures row for row.
        mControl.AddSpeaker("Control 47LP (70V only)", "Control 40CS/T Subwoofer", True, False, 8, "7.5W tap", 95, 87, 0, 10, 1, 10, 2, 250)
        ' 93 at 9 repeats the previous series' row at 9 for the same tap. 95 on the row at 8 is 98
        ' − 3 against this series' 15W row.
        mControl.AddSpeaker("Control 47LP (70V only)", "Control 40CS/T Subwoofer", False, False, 9, "7.5W tap", "93", 136, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V only)", "Control 40CS/T Subwoofer", False, False, 10, "7.5W tap", "92", 195, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V only)", "Control 40CS/T Subwoofer", False, False, 11, "7.5W tap", "91", 267, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V only)", "Control 40CS/T Subwoofer", False, False, 12, "7.5W tap", "89", 347, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V only)", "Control 40CS/T Subwoofer", False, False, 13, "7.5W tap", "88", 440, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V only)", "Control 40CS/T Subwoofer", False, False, 14, "7.5W tap", "87", 552, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V only)", "Control 40CS/T Subwoofer", False, False, 15, "7.5W tap", "86", 653, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V only)", "Control 40CS/T Subwoofer", False, False, 16, "7.5W tap", "85", 782, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V only)", "Control 40CS/T Subwoofer", False, False, 17, "7.5W tap", "85", 906, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V only)", "Control 40CS/T Subwoofer", False, False, 18, "7.5W tap", "84", 1065, 0, 10, 1, 10, 2, 250)
        mControl.AddSpeaker("Control 47LP (70V only)", "Control 40CS/T Subwoofer", False, False, 19, "7.5W tap", "84", 1194, 0, 10, 1, 10, 2, 250)
        ' This is the last row of this model string. The next call starts a series with a new
        ' eighth-argument column beginning at 38 and a new last argument.
        mControl.AddSpeaker("Control 47LP (70V only)", "Control 40CS/T Subwoofer", False, False, 20, "7.5W tap", "83", 1436, 0, 10, 1, 10, 2, 250)

        'Control 47HC only variants
        mControl.AddSpeaker("Control 47HC (8 ohms)", "Control 40CS/T Subwoofer", True, True, 8, "8 ohm", 107, 38, 0, 2, 1, 1, 1, 305)
        ' The level starts at 107. The eighth argument starts at 38, the smallest starting value
        ' in this file, and still follows the square rule: 38 × (5/4)² ≈ 59 at 9 and 38 × 4 = 152
        ' against 151 at 12. The last argument is 305 for every Control 47HC row.
        mControl.AddSpeaker("Control 47HC (8 ohms)", "Control 40CS/T Subwoofer", False, True, 9, "8 ohm", "105", 59, 0, 2, 1, 1, 1, 305)
        ' 104 = 107 − 3, and 85 at 10 is within rounding of 38 × 2.25 = 85.5.
        mControl.AddSpeaker("Control 47HC (8 ohms)", "Control 40CS/T Subwoofer", False, True, 10, "8 ohm", "104", 85, 0, 2, 1, 1, 1, 305)
        mControl.AddSpeaker("Control 47HC (8 ohms)", "Control 40CS/T Subwoofer", False, True, 11, "8 ohm", "102", 116, 0, 2, 1, 1, 1, 305)
        mControl.AddSpeaker("Control 47HC (8 ohms)", "Control 40CS/T Subwoofer", False, True, 12, "8 ohm", "101", 151, 0, 2, 1, 1, 1, 305)
        ' 191 at 13 is against 38 × (9/4)² ≈ 192. The column stays close to the rule through 16
        ' (340 against 342) and moves furthest at 19 and 20 (519 against ≈ 534, 625 against 608).
        mControl.AddSpeaker("Control 47HC (8 ohms)", "Control 40CS/T Subwoofer", False, True, 13, "8 ohm", "100", 191, 0, 2, 1, 1, 1, 305)
        mControl.AddSpeaker("Control 47HC (8 ohms)", "Control 40CS/T Subwoofer", False, True, 14, "8 ohm", "99", 240, 0, 2, 1, 1, 1, 305)
        mControl.AddSpeaker("Control 47HC (8 ohms)", "Control 40CS/T Subwoofer", False, True, 15, "8 ohm", "98", 284, 0, 2, 1, 1, 1, 305)
        mControl.AddSpeaker("Control 47HC (8 ohms)", "Control 40CS/T Subwoofer", False, True, 16, "8 ohm", "97", 340, 0, 2, 1, 1, 1, 305)
        mControl.AddSpeaker("Control 47HC (8 ohms)", "Control 40CS/T Subwoofer", False, True, 17, "8 ohm", "97", 394, 0, 2, 1, 1, 1, 305)
        mControl.AddSpeaker("Control 47HC (8 ohms)", "Control 40CS/T Subwoofer", False, True, 18, "8 ohm", "96", 463, 0, 2, 1, 1, 1, 305)
        mControl.AddSpeaker("Control 47HC (8 ohms)", "Control 40CS/T Subwoofer", False, True, 19, "8 ohm", "96", 519, 0, 2, 1, 1, 1, 305)
        ' 625 at 20 is about 1.19 times the second model's 527 at 20. The ratio stays between 1.18
        ' and 1.19 on every row of this column.
        mControl.AddSpeaker("Control 47HC (8 ohms)", "Control 40CS/T Subwoofer", False, True, 20, "8 ohm", "95", 625, 0, 2, 1, 1, 1, 305)

        ' 107 − 1 = 106 on the row at 8, the same one-step gap between the impedance row and the
        ' largest tap as the other Control 47 series.
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", True, False, 8, "60W tap", "106", 38, 0, 5, 2, 5, 4, 305)
        ' 104 = 105 − 1 against the 8-ohm row at 9.
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 9, "60W tap", "104", 59, 0, 5, 2, 5, 4, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 10, "60W tap", "103", 85, 0, 5, 2, 5, 4, 305)
        ' 102 at 11 equals the 8-ohm level at 11. As in the two earlier series with this second
        ' argument, this group drops 4 from its row at 8 while the impedance group drops 5.
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 11, "60W tap", "102", 116, 0, 5, 2, 5, 4, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 12, "60W tap", "100", 151, 0, 5, 2, 5, 4, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 13, "60W tap", "99", 191, 0, 5, 2, 5, 4, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 14, "60W tap", "98", 240, 0, 5, 2, 5, 4, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 15, "60W tap", "97", 284, 0, 5, 2, 5, 4, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 16, "60W tap", "96", 340, 0, 5, 2, 5, 4, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 17, "60W tap", "96", 394, 0, 5, 2, 5, 4, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 18, "60W tap", "95", 463, 0, 5, 2, 5, 4, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 19, "60W tap", "95", 519, 0, 5, 2, 5, 4, 305)
        ' 94 at 20 is 106 − 12, and it is 95 − 1 against the 8-ohm row at 20.
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 20, "60W tap", "94", 625, 0, 5, 2, 5, 4, 305)

        ' 106 − 3 = 103. As in the other Control 47 series, the 30W group uses the integers 10, 3,
        ' 5, 3.
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", True, False, 8, "30W tap", 103, 38, 0, 10, 3, 5, 3, 305)
        ' 101 = 104 − 3 against the 60W row at 9. This group's row at 8 passes 103 as a bare
        ' number, while the rows from 9 on use quoted strings.
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 9, "30W tap", "101", 59, 0, 10, 3, 5, 3, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 10, "30W tap", "100", 85, 0, 10, 3, 5, 3, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 11, "30W tap", "99", 116, 0, 10, 3, 5, 3, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 12, "30W tap", "97", 151, 0, 10, 3, 5, 3, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 13, "30W tap", "96", 191, 0, 10, 3, 5, 3, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 14, "30W tap", "95", 240, 0, 10, 3, 5, 3, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 15, "30W tap", "94", 284, 0, 10, 3, 5, 3, 305)
        ' 93 at 16 and 17 gives the 0 step that the 30W groups of the other two series also have.
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 16, "30W tap", "93", 340, 0, 10, 3, 5, 3, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 17, "30W tap", "93", 394, 0, 10, 3, 5, 3, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 18, "30W tap", "92", 463, 0, 10, 3, 5, 3, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 19, "30W tap", "92", 519, 0, 10, 3, 5, 3, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 20, "30W tap", "91", 625, 0, 10, 3, 5, 3, 305)

        ' 103 − 3 = 100 on the row at 8, down to 100 − 12 = 88 on the row at 20.
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", True, False, 8, "15W tap", "100", 38, 0, 5, 1, 5, 2, 305)
        ' 98 = 101 − 3 against the 30W row at 9. The integers 5, 1, 5, 2 match the 15W rows of the
        ' other two series.
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 9, "15W tap", "98", 59, 0, 5, 1, 5, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 10, "15W tap", "97", 85, 0, 5, 1, 5, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 11, "15W tap", "96", 116, 0, 5, 1, 5, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 12, "15W tap", "94", 151, 0, 5, 1, 5, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 13, "15W tap", "93", 191, 0, 5, 1, 5, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 14, "15W tap", "92", 240, 0, 5, 1, 5, 2, 305)
        ' 91 at 15 is 97 − 6 against the 60W row, two halvings of tap power.
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 15, "15W tap", "91", 284, 0, 5, 1, 5, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 16, "15W tap", "90", 340, 0, 5, 1, 5, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 17, "15W tap", "90", 394, 0, 5, 1, 5, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 18, "15W tap", "89", 463, 0, 5, 1, 5, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 19, "15W tap", "89", 519, 0, 5, 1, 5, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 20, "15W tap", "88", 625, 0, 5, 1, 5, 2, 305)


        ' This 7.5W group stays under the "(70V/100V)" model string, unlike the Control 47C/T and
        ' 47LP, which split the 7.5W tap into a "(70V only)" string. The level is 100 − 3 = 97.
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", True, False, 8, "7.5W tap", "97", 38, 0, 10, 1, 10, 2, 305)
        ' 95 = 98 − 3 against the 15W row at 9. The integers 10, 1, 10, 2 and the last argument
        ' 305 are the same on every row below.
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 9, "7.5W tap", "95", 59, 0, 10, 1, 10, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 10, "7.5W tap", "94", 85, 0, 10, 1, 10, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 11, "7.5W tap", "93", 116, 0, 10, 1, 10, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 12, "7.5W tap", "91", 151, 0, 10, 1, 10, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 13, "7.5W tap", "90", 191, 0, 10, 1, 10, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 14, "7.5W tap", "89", 240, 0, 10, 1, 10, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 15, "7.5W tap", "88", 284, 0, 10, 1, 10, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 16, "7.5W tap", "87", 340, 0, 10, 1, 10, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 17, "7.5W tap", "87", 394, 0, 10, 1, 10, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 18, "7.5W tap", "86", 463, 0, 10, 1, 10, 2, 305)
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 19, "7.5W tap", "86", 519, 0, 10, 1, 10, 2, 305)
        ' 85 closes this series at 20. The next series changes the second argument and starts a
        ' new eighth-argument column at 63.
        mControl.AddSpeaker("Control 47HC (70V/100V)", "Control 40CS/T Subwoofer", False, False, 20, "7.5W tap", "85", 625, 0, 10, 1, 10, 2, 305)


        'Control 226C/T swivelling
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", True, True, 8, "8 ohm", 106, 63, 0, 2, 1, 1, 1, 332)
        ' From this series up to the commercial models, every level is a bare number with no
        ' quotes. The eighth argument starts at 63, and the same column (63 … 1041) is reused by
        ' Control 227C/CT and Control 328C/CT.
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, True, 9, "8 ohm", 104, 98, 0, 2, 1, 1, 1, 332)
        ' 103 = 106 − 3, and 142 at 10 is 63 × 2.25 ≈ 142, an exact fit to the square rule.
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, True, 10, "8 ohm", 103, 142, 0, 2, 1, 1, 1, 332)
        ' 101 at 11 is 5 below the row at 8. The 68W group of this model also drops 5 at 11, so
        ' the gap between them stays at 6 there.
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, True, 11, "8 ohm", 101, 193, 0, 2, 1, 1, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, True, 12, "8 ohm", 100, 252, 0, 2, 1, 1, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, True, 13, "8 ohm", 99, 319, 0, 2, 1, 1, 1, 332)
        ' 400 at 14 is against 63 × (10/4)² ≈ 394. Each entry is 1.96 to 1.98 times the second
        ' model's entry at the same ceiling (400 / 202 ≈ 1.98), so this column bends the same way
        ' as that one.
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, True, 14, "8 ohm", 98, 400, 0, 2, 1, 1, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, True, 15, "8 ohm", 97, 473, 0, 2, 1, 1, 1, 332)
        ' 97 repeats the level at 15, so the drop from the row at 8 is 9 at 16. That is one less
        ' than the 10 of the 16-ohm series earlier in the file.
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, True, 16, "8 ohm", 97, 567, 0, 2, 1, 1, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, True, 17, "8 ohm", 96, 657, 0, 2, 1, 1, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, True, 18, "8 ohm", 95, 772, 0, 2, 1, 1, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, True, 19, "8 ohm", 95, 865, 0, 2, 1, 1, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, True, 20, "8 ohm", 94, 1041, 0, 2, 1, 1, 1, 332)

        ' The tap rows sit 6 below the 8-ohm rows at the same ceiling (106 → 100). In the Control
        ' 24C, 26C and 47 series that gap is 1. The tap levels therefore cannot be derived from
        ' the impedance rows across series. The integers are 8, 1, 4, 1 against 2, 1, 1, 1 for the
        ' 8-ohm rows.
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", True, False, 8, "68W tap", 100, 63, 0, 8, 1, 4, 1, 332)
        ' 98 = 104 − 6 against the 8-ohm row at 9, keeping the gap of 6 seen at 8.
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 9, "68W tap", 98, 98, 0, 8, 1, 4, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 10, "68W tap", 97, 142, 0, 8, 1, 4, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 11, "68W tap", 95, 193, 0, 8, 1, 4, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 12, "68W tap", 94, 252, 0, 8, 1, 4, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 13, "68W tap", 93, 319, 0, 8, 1, 4, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 14, "68W tap", 92, 400, 0, 8, 1, 4, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 15, "68W tap", 91, 473, 0, 8, 1, 4, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 16, "68W tap", 91, 567, 0, 8, 1, 4, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 17, "68W tap", 90, 657, 0, 8, 1, 4, 1, 332)
        ' 90 at 18 repeats the level at 17, so the gap to the 8-ohm row (95) narrows to 5 here. At
        ' every other ceiling in this group the gap is 6.
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 18, "68W tap", 90, 772, 0, 8, 1, 4, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 19, "68W tap", 89, 865, 0, 8, 1, 4, 1, 332)
        ' 88 at 20 is 100 − 12, the same total drop as the 8-ohm group.
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 20, "68W tap", 88, 1041, 0, 8, 1, 4, 1, 332)

        ' 34W is half of 68W, so 100 − 3 = 97 on the row at 8. The integers change to 16, 1, 8, 1.
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", True, False, 8, "34W tap", 97, 63, 0, 16, 1, 8, 1, 332)
        ' 95 = 98 − 3 against the 68W row at 9.
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 9, "34W tap", 95, 98, 0, 16, 1, 8, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 10, "34W tap", 94, 142, 0, 16, 1, 8, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 11, "34W tap", 92, 193, 0, 16, 1, 8, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 12, "34W tap", 91, 252, 0, 16, 1, 8, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 13, "34W tap", 90, 319, 0, 16, 1, 8, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 14, "34W tap", 89, 400, 0, 16, 1, 8, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 15, "34W tap", 88, 473, 0, 16, 1, 8, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 16, "34W tap", 88, 567, 0, 16, 1, 8, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 17, "34W tap", 87, 657, 0, 16, 1, 8, 1, 332)
        ' 86 at 18 is 4 below the 68W row (90), not 3. This group follows the 8-ohm group's steps
        ' rather than the 68W group's repeat at 17 and 18.
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 18, "34W tap", 86, 772, 0, 16, 1, 8, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 19, "34W tap", 86, 865, 0, 16, 1, 8, 1, 332)
        ' 85 at 20 is 94 − 9 against the 8-ohm row at 20. Every row of this group sits exactly 9
        ' below the 8-ohm row at the same ceiling.
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 20, "34W tap", 85, 1041, 0, 16, 1, 8, 1, 332)

        ' Half of 34W, so 97 − 3 = 94. The integers become 16, 1, 16, 1, and the 8.5W group keeps
        ' them.
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", True, False, 8, "17W tap", 94, 63, 0, 16, 1, 16, 1, 332)
        ' 92 = 95 − 3 against the 34W row at 9.
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 9, "17W tap", 92, 98, 0, 16, 1, 16, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 10, "17W tap", 91, 142, 0, 16, 1, 16, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 11, "17W tap", 89, 193, 0, 16, 1, 16, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 12, "17W tap", 88, 252, 0, 16, 1, 16, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 13, "17W tap", 87, 319, 0, 16, 1, 16, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 14, "17W tap", 86, 400, 0, 16, 1, 16, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 15, "17W tap", 85, 473, 0, 16, 1, 16, 1, 332)
        ' 84 at 16 is 4 below the 34W row (88). By 16 this group has dropped 10 from its row at 8,
        ' where the 34W group has dropped 9.
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 16, "17W tap", 84, 567, 0, 16, 1, 16, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 17, "17W tap", 84, 657, 0, 16, 1, 16, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 18, "17W tap", 83, 772, 0, 16, 1, 16, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 19, "17W tap", 83, 865, 0, 16, 1, 16, 1, 332)
        ' 82 at 20 is 85 − 3 against the 34W row. The extra step at 16 is taken back at 17 (84
        ' against 87).
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 20, "17W tap", 82, 1041, 0, 16, 1, 16, 1, 332)

        ' Half of 17W, so 94 − 3 = 91 on the row at 8 and 91 − 12 = 79 on the row at 20.
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", True, False, 8, "8.5W tap (for 70V systems only)", 91, 63, 0, 16, 1, 16, 1, 332)
        ' 89 = 92 − 3 against the 17W row at 9. Each row here is 3 below the 17W row, including 81
        ' at 16 and 17.
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 9, "8.5W tap (for 70V systems only)", 89, 98, 0, 16, 1, 16, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 10, "8.5W tap (for 70V systems only)", 88, 142, 0, 16, 1, 16, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 11, "8.5W tap (for 70V systems only)", 86, 193, 0, 16, 1, 16, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 12, "8.5W tap (for 70V systems only)", 85, 252, 0, 16, 1, 16, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 13, "8.5W tap (for 70V systems only)", 84, 319, 0, 16, 1, 16, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 14, "8.5W tap (for 70V systems only)", 83, 400, 0, 16, 1, 16, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 15, "8.5W tap (for 70V systems only)", 82, 473, 0, 16, 1, 16, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 16, "8.5W tap (for 70V systems only)", 81, 567, 0, 16, 1, 16, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 17, "8.5W tap (for 70V systems only)", 81, 657, 0, 16, 1, 16, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 18, "8.5W tap (for 70V systems only)", 80, 772, 0, 16, 1, 16, 1, 332)
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 19, "8.5W tap (for 70V systems only)", 80, 865, 0, 16, 1, 16, 1, 332)
        ' 79 ends this model string. The next call starts a new model string with the same second
        ' argument and the same level and eighth-argument columns for its impedance rows.
        mControl.AddSpeaker("Control 226C/T", "Control 312CS Subwoofer", False, False, 20, "8.5W tap (for 70V systems only)", 79, 1041, 0, 16, 1, 16, 1, 332)

        'Control 227C, 227CT swivelling
        mControl.AddSpeaker("Control 227C", "Control 312CS Subwoofer", True, True, 8, "8 ohm", 106, 63, 0, 2, 1, 1, 1, 265)
        ' The level and eighth-argument columns equal the Control 226C/T 8-ohm rows exactly. Only
        ' the last argument differs (265 against 332).
        mControl.AddSpeaker("Control 227C", "Control 312CS Subwoofer", False, True, 9, "8 ohm", 104, 98, 0, 2, 1, 1, 1, 265)
        mControl.AddSpeaker("Control 227C", "Control 312CS Subwoofer", False, True, 10, "8 ohm", 103, 142, 0, 2, 1, 1, 1, 265)
        mControl.AddSpeaker("Control 227C", "Control 312CS Subwoofer", False, True, 11, "8 ohm", 101, 193, 0, 2, 1, 1, 1, 265)
        mControl.AddSpeaker("Control 227C", "Control 312CS Subwoofer", False, True, 12, "8 ohm", 100, 252, 0, 2, 1, 1, 1, 265)
        ' 319 at 13 is 63 × (9/4)² ≈ 319, an exact fit. The same value appears at 15 in a later
        ' column that starts at 43.
        mControl.AddSpeaker("Control 227C", "Control 312CS Subwoofer", False, True, 13, "8 ohm", 99, 319, 0, 2, 1, 1, 1, 265)
        mControl.AddSpeaker("Control 227C", "Control 312CS Subwoofer", False, True, 14, "8 ohm", 98, 400, 0, 2, 1, 1, 1, 265)
        mControl.AddSpeaker("Control 227C", "Control 312CS Subwoofer", False, True, 15, "8 ohm", 97, 473, 0, 2, 1, 1, 1, 265)
        ' 97 at 15 and 16 gives the same drop of 9 at 16 as the previous model's 8-ohm rows.
        mControl.AddSpeaker("Control 227C", "Control 312CS Subwoofer", False, True, 16, "8 ohm", 97, 567, 0, 2, 1, 1, 1, 265)
        mControl.AddSpeaker("Control 227C", "Control 312CS Subwoofer", False, True, 17, "8 ohm", 96, 657, 0, 2, 1, 1, 1, 265)
        mControl.AddSpeaker("Control 227C", "Control 312CS Subwoofer", False, True, 18, "8 ohm", 95, 772, 0, 2, 1, 1, 1, 265)
        mControl.AddSpeaker("Control 227C", "Control 312CS Subwoofer", False, True, 19, "8 ohm", 95, 865, 0, 2, 1, 1, 1, 265)
        mControl.AddSpeaker("Control 227C", "Control 312CS Subwoofer", False, True, 20, "8 ohm", 94, 1041, 0, 2, 1, 1, 1, 265)

        ' The transformer variant of this model has its own model string and a last argument of
        ' 302. Control 226C/T instead puts its impedance rows and tap rows under one string.
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", True, False, 8, "68W tap", 100, 63, 0, 8, 1, 4, 1, 302)
        ' 98 = 104 − 6 against the 8-ohm row at 9 of the preceding model string. Levels, eighth
        ' arguments and integers repeat the previous model's 68W group row for row.
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 9, "68W tap", 98, 98, 0, 8, 1, 4, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 10, "68W tap", 97, 142, 0, 8, 1, 4, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 11, "68W tap", 95, 193, 0, 8, 1, 4, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 12, "68W tap", 94, 252, 0, 8, 1, 4, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 13, "68W tap", 93, 319, 0, 8, 1, 4, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 14, "68W tap", 92, 400, 0, 8, 1, 4, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 15, "68W tap", 91, 473, 0, 8, 1, 4, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 16, "68W tap", 91, 567, 0, 8, 1, 4, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 17, "68W tap", 90, 657, 0, 8, 1, 4, 1, 302)
        ' 90 at 18 repeats the level at 17. This is the same one-row narrowing to a gap of 5 below
        ' the 8-ohm rows that the previous model's 68W group has.
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 18, "68W tap", 90, 772, 0, 8, 1, 4, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 19, "68W tap", 89, 865, 0, 8, 1, 4, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 20, "68W tap", 88, 1041, 0, 8, 1, 4, 1, 302)

        ' 100 − 3 = 97, with the integers 16, 1, 8, 1, matching the Control 226C/T 34W group.
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", True, False, 8, "34W tap", 97, 63, 0, 16, 1, 8, 1, 302)
        ' 95 = 98 − 3 against the 68W row at 9.
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 9, "34W tap", 95, 98, 0, 16, 1, 8, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 10, "34W tap", 94, 142, 0, 16, 1, 8, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 11, "34W tap", 92, 193, 0, 16, 1, 8, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 12, "34W tap", 91, 252, 0, 16, 1, 8, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 13, "34W tap", 90, 319, 0, 16, 1, 8, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 14, "34W tap", 89, 400, 0, 16, 1, 8, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 15, "34W tap", 88, 473, 0, 16, 1, 8, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 16, "34W tap", 88, 567, 0, 16, 1, 8, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 17, "34W tap", 87, 657, 0, 16, 1, 8, 1, 302)
        ' 86 at 18 is 4 below the 68W row, matching the previous model's 34W group.
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 18, "34W tap", 86, 772, 0, 16, 1, 8, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 19, "34W tap", 86, 865, 0, 16, 1, 8, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 20, "34W tap", 85, 1041, 0, 16, 1, 8, 1, 302)

        ' 97 − 3 = 94. From here the integers are 16, 1, 16, 1, as in Control 226C/T.
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", True, False, 8, "17W tap", 94, 63, 0, 16, 1, 16, 1, 302)
        ' 92 = 95 − 3 against the 34W row at 9. Only the last argument, 302, differs from the
        ' previous model's 17W rows.
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 9, "17W tap", 92, 98, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 10, "17W tap", 91, 142, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 11, "17W tap", 89, 193, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 12, "17W tap", 88, 252, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 13, "17W tap", 87, 319, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 14, "17W tap", 86, 400, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 15, "17W tap", 85, 473, 0, 16, 1, 16, 1, 302)
        ' 84 at 16 is 4 below the 34W row (88), the same single-row gap of 4 as in the previous
        ' model.
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 16, "17W tap", 84, 567, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 17, "17W tap", 84, 657, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 18, "17W tap", 83, 772, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 19, "17W tap", 83, 865, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 20, "17W tap", 82, 1041, 0, 16, 1, 16, 1, 302)

        ' 94 − 3 = 91 on the row at 8. Every row matches the Control 226C/T 8.5W group except the
        ' last argument.
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", True, False, 8, "8.5W tap (for 70V systems only)", 91, 63, 0, 16, 1, 16, 1, 302)
        ' 89 = 92 − 3 against the 17W row at 9.
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 9, "8.5W tap (for 70V systems only)", 89, 98, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 10, "8.5W tap (for 70V systems only)", 88, 142, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 11, "8.5W tap (for 70V systems only)", 86, 193, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 12, "8.5W tap (for 70V systems only)", 85, 252, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 13, "8.5W tap (for 70V systems only)", 84, 319, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 14, "8.5W tap (for 70V systems only)", 83, 400, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 15, "8.5W tap (for 70V systems only)", 82, 473, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 16, "8.5W tap (for 70V systems only)", 81, 567, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 17, "8.5W tap (for 70V systems only)", 81, 657, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 18, "8.5W tap (for 70V systems only)", 80, 772, 0, 16, 1, 16, 1, 302)
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 19, "8.5W tap (for 70V systems only)", 80, 865, 0, 16, 1, 16, 1, 302)
        ' 79 at 20 ends this model string. The next series raises the levels while keeping this
        ' eighth-argument column.
        mControl.AddSpeaker("Control 227CT", "Control 312CS Subwoofer", False, False, 20, "8.5W tap (for 70V systems only)", 79, 1041, 0, 16, 1, 16, 1, 302)

        'Control 328C, 328CT swivelling
        mControl.AddSpeaker("Control 328C", "Control 312CS Subwoofer", True, True, 8, "8 ohm", 111, 63, 0, 1, 1, 1, 2, 320)
        ' The level is 111 on the row at 8, five above Control 227C on the same eighth-argument
        ' column (63 … 1041). The integers are 1, 1, 1, 2 and the last argument is 320.
        mControl.AddSpeaker("Control 328C", "Control 312CS Subwoofer", False, True, 9, "8 ohm", 109, 98, 0, 1, 1, 1, 2, 320)
        ' 108 = 111 − 3. Every level in this group is 5 above the matching row of the previous
        ' impedance group, from 111 at 8 down to 99 at 20.
        mControl.AddSpeaker("Control 328C", "Control 312CS Subwoofer", False, True, 10, "8 ohm", 108, 142, 0, 1, 1, 1, 2, 320)
        mControl.AddSpeaker("Control 328C", "Control 312CS Subwoofer", False, True, 11, "8 ohm", 106, 193, 0, 1, 1, 1, 2, 320)
        mControl.AddSpeaker("Control 328C", "Control 312CS Subwoofer", False, True, 12, "8 ohm", 105, 252, 0, 1, 1, 1, 2, 320)
        mControl.AddSpeaker("Control 328C", "Control 312CS Subwoofer", False, True, 13, "8 ohm", 104, 319, 0, 1, 1, 1, 2, 320)
        mControl.AddSpeaker("Control 328C", "Control 312CS Subwoofer", False, True, 14, "8 ohm", 103, 400, 0, 1, 1, 1, 2, 320)
        mControl.AddSpeaker("Control 328C", "Control 312CS Subwoofer", False, True, 15, "8 ohm", 102, 473, 0, 1, 1, 1, 2, 320)
        ' 102 repeats at 15 and 16, giving the same drop of 9 at 16 as the two previous impedance
        ' groups.
        mControl.AddSpeaker("Control 328C", "Control 312CS Subwoofer", False, True, 16, "8 ohm", 102, 567, 0, 1, 1, 1, 2, 320)
        mControl.AddSpeaker("Control 328C", "Control 312CS Subwoofer", False, True, 17, "8 ohm", 101, 657, 0, 1, 1, 1, 2, 320)
        mControl.AddSpeaker("Control 328C", "Control 312CS Subwoofer", False, True, 18, "8 ohm", 100, 772, 0, 1, 1, 1, 2, 320)
        mControl.AddSpeaker("Control 328C", "Control 312CS Subwoofer", False, True, 19, "8 ohm", 100, 865, 0, 1, 1, 1, 2, 320)
        ' 99 at 20 ends the impedance rows. Their integers 1, 1, 1, 2 appear again only on the
        ' next impedance group.
        mControl.AddSpeaker("Control 328C", "Control 312CS Subwoofer", False, True, 20, "8 ohm", 99, 1041, 0, 1, 1, 1, 2, 320)

        ' 105 is 6 below the 8-ohm row, the same gap as Control 226C/T and 227CT. The last
        ' argument is 360 for every Control 328CT row. The integers are 4, 1, 2, 1.
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", True, False, 8, "68W tap", 105, 63, 0, 4, 1, 2, 1, 360)
        ' 103 = 109 − 6 against the 8-ohm row at 9.
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 9, "68W tap", 103, 98, 0, 4, 1, 2, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 10, "68W tap", 102, 142, 0, 4, 1, 2, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 11, "68W tap", 100, 193, 0, 4, 1, 2, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 12, "68W tap", 99, 252, 0, 4, 1, 2, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 13, "68W tap", 98, 319, 0, 4, 1, 2, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 14, "68W tap", 97, 400, 0, 4, 1, 2, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 15, "68W tap", 96, 473, 0, 4, 1, 2, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 16, "68W tap", 96, 567, 0, 4, 1, 2, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 17, "68W tap", 95, 657, 0, 4, 1, 2, 1, 360)
        ' 94 at 18 keeps the gap of 6 to the 8-ohm row (100). This group does not narrow at 18 the
        ' way the 68W rows of the previous two models do.
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 18, "68W tap", 94, 772, 0, 4, 1, 2, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 19, "68W tap", 94, 865, 0, 4, 1, 2, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 20, "68W tap", 93, 1041, 0, 4, 1, 2, 1, 360)

        ' 105 − 3 = 102. The integers double in the first and third places to 8, 1, 4, 1.
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", True, False, 8, "34W tap", 102, 63, 0, 8, 1, 4, 1, 360)
        ' 100 = 103 − 3 against the 68W row at 9. Each row of this group is 3 below the 68W row at
        ' the same ceiling.
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 9, "34W tap", 100, 98, 0, 8, 1, 4, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 10, "34W tap", 99, 142, 0, 8, 1, 4, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 11, "34W tap", 97, 193, 0, 8, 1, 4, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 12, "34W tap", 96, 252, 0, 8, 1, 4, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 13, "34W tap", 95, 319, 0, 8, 1, 4, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 14, "34W tap", 94, 400, 0, 8, 1, 4, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 15, "34W tap", 93, 473, 0, 8, 1, 4, 1, 360)
        ' 93 repeats at 15 and 16, the same 0 step the 68W group has between those two rows.
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 16, "34W tap", 93, 567, 0, 8, 1, 4, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 17, "34W tap", 92, 657, 0, 8, 1, 4, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 18, "34W tap", 91, 772, 0, 8, 1, 4, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 19, "34W tap", 91, 865, 0, 8, 1, 4, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 20, "34W tap", 90, 1041, 0, 8, 1, 4, 1, 360)

        ' 102 − 3 = 99. The integers become 8, 1, 8, 1 and stay so for the 8.5W group.
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", True, False, 8, "17W tap", 99, 63, 0, 8, 1, 8, 1, 360)
        ' 97 = 100 − 3 against the 34W row at 9.
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 9, "17W tap", 97, 98, 0, 8, 1, 8, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 10, "17W tap", 96, 142, 0, 8, 1, 8, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 11, "17W tap", 94, 193, 0, 8, 1, 8, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 12, "17W tap", 93, 252, 0, 8, 1, 8, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 13, "17W tap", 92, 319, 0, 8, 1, 8, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 14, "17W tap", 91, 400, 0, 8, 1, 8, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 15, "17W tap", 90, 473, 0, 8, 1, 8, 1, 360)
        ' 89 at 16 is 4 below the 34W row (93). As in the previous swivelling models, the 17W
        ' group takes its extra step at 16 and is back to 3 below at 17 (89 against 92).
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 16, "17W tap", 89, 567, 0, 8, 1, 8, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 17, "17W tap", 89, 657, 0, 8, 1, 8, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 18, "17W tap", 88, 772, 0, 8, 1, 8, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 19, "17W tap", 88, 865, 0, 8, 1, 8, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 20, "17W tap", 87, 1041, 0, 8, 1, 8, 1, 360)

        ' 99 − 3 = 96 on the row at 8 and 96 − 12 = 84 on the row at 20.
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", True, False, 8, "8.5W tap (for 70V systems only)", 96, 63, 0, 8, 1, 8, 1, 360)
        ' 94 = 97 − 3 against the 17W row at 9. The integers 8, 1, 8, 1 carry over from the 17W
        ' group.
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 9, "8.5W tap (for 70V systems only)", 94, 98, 0, 8, 1, 8, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 10, "8.5W tap (for 70V systems only)", 93, 142, 0, 8, 1, 8, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 11, "8.5W tap (for 70V systems only)", 91, 193, 0, 8, 1, 8, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 12, "8.5W tap (for 70V systems only)", 90, 252, 0, 8, 1, 8, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 13, "8.5W tap (for 70V systems only)", 89, 319, 0, 8, 1, 8, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 14, "8.5W tap (for 70V systems only)", 88, 400, 0, 8, 1, 8, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 15, "8.5W tap (for 70V systems only)", 87, 473, 0, 8, 1, 8, 1, 360)
        ' 86 at 16 and 17 mirrors the 17W group's 89, 89 and stays 3 below it.
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 16, "8.5W tap (for 70V systems only)", 86, 567, 0, 8, 1, 8, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 17, "8.5W tap (for 70V systems only)", 86, 657, 0, 8, 1, 8, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 18, "8.5W tap (for 70V systems only)", 85, 772, 0, 8, 1, 8, 1, 360)
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 19, "8.5W tap (for 70V systems only)", 85, 865, 0, 8, 1, 8, 1, 360)
        ' 84 at 20 ends this model string. The next series starts a new eighth-argument column at
        ' 43 with a higher last argument, 395.
        mControl.AddSpeaker("Control 328CT", "Control 312CS Subwoofer", False, False, 20, "8.5W tap (for 70V systems only)", 84, 1041, 0, 8, 1, 8, 1, 360)

        'Control 321C Series
        mControl.AddSpeaker("Control 321C", "Control 312CS Subwoofer", True, True, 8, "8 ohm", 112, 43, 0, 1, 1, 1, 2, 395)
        ' The eighth argument starts at 43 and follows the square rule: 43 × (5/4)² ≈ 67 at 9 and
        ' 43 × 4 = 172 against 173 at 12. The level is 112 and the last argument is 395.
        mControl.AddSpeaker("Control 321C", "Control 312CS Subwoofer", False, True, 9, "8 ohm", 110, 67, 0, 1, 1, 1, 2, 395)
        ' 109 = 112 − 3, and 96 at 10 is against 43 × 2.25 ≈ 97.
        mControl.AddSpeaker("Control 321C", "Control 312CS Subwoofer", False, True, 10, "8 ohm", 109, 96, 0, 1, 1, 1, 2, 395)
        mControl.AddSpeaker("Control 321C", "Control 312CS Subwoofer", False, True, 11, "8 ohm", 107, 132, 0, 1, 1, 1, 2, 395)
        mControl.AddSpeaker("Control 321C", "Control 312CS Subwoofer", False, True, 12, "8 ohm", 106, 173, 0, 1, 1, 1, 2, 395)
        ' 216 at 13 is against 43 × (9/4)² ≈ 218. Each entry is 1.31 to 1.36 times the second
        ' model's entry at the same ceiling.
        mControl.AddSpeaker("Control 321C", "Control 312CS Subwoofer", False, True, 13, "8 ohm", 105, 216, 0, 1, 1, 1, 2, 395)
        mControl.AddSpeaker("Control 321C", "Control 312CS Subwoofer", False, True, 14, "8 ohm", 104, 269, 0, 1, 1, 1, 2, 395)
        mControl.AddSpeaker("Control 321C", "Control 312CS Subwoofer", False, True, 15, "8 ohm", 103, 319, 0, 1, 1, 1, 2, 395)
        ' 103 at 15 and 16 gives the 0 step and a drop of 9 at 16, as in the other swivelling
        ' impedance groups.
        mControl.AddSpeaker("Control 321C", "Control 312CS Subwoofer", False, True, 16, "8 ohm", 103, 384, 0, 1, 1, 1, 2, 395)
        mControl.AddSpeaker("Control 321C", "Control 312CS Subwoofer", False, True, 17, "8 ohm", 102, 453, 0, 1, 1, 1, 2, 395)
        mControl.AddSpeaker("Control 321C", "Control 312CS Subwoofer", False, True, 18, "8 ohm", 101, 517, 0, 1, 1, 1, 2, 395)
        mControl.AddSpeaker("Control 321C", "Control 312CS Subwoofer", False, True, 19, "8 ohm", 101, 595, 0, 1, 1, 1, 2, 395)
        ' 100 at 20 is 112 − 12, and 693 sits just above 43 × 16 = 688.
        mControl.AddSpeaker("Control 321C", "Control 312CS Subwoofer", False, True, 20, "8 ohm", 100, 693, 0, 1, 1, 1, 2, 395)

        ' 6 below the 8-ohm row on the row at 8 (112 → 106), as in the other swivelling series.
        ' The last argument is 435 for every Control 321CT row.
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", True, False, 8, "68W tap", 106, 43, 0, 4, 1, 2, 1, 435)
        ' 104 = 110 − 6 against the 8-ohm row at 9. The gap of 6 holds on every row of this group.
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 9, "68W tap", 104, 67, 0, 4, 1, 2, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 10, "68W tap", 103, 96, 0, 4, 1, 2, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 11, "68W tap", 101, 132, 0, 4, 1, 2, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 12, "68W tap", 100, 173, 0, 4, 1, 2, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 13, "68W tap", 99, 216, 0, 4, 1, 2, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 14, "68W tap", 98, 269, 0, 4, 1, 2, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 15, "68W tap", 97, 319, 0, 4, 1, 2, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 16, "68W tap", 97, 384, 0, 4, 1, 2, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 17, "68W tap", 96, 453, 0, 4, 1, 2, 1, 435)
        ' 95 at 18 is 101 − 6, with no narrowing at 18.
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 18, "68W tap", 95, 517, 0, 4, 1, 2, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 19, "68W tap", 95, 595, 0, 4, 1, 2, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 20, "68W tap", 94, 693, 0, 4, 1, 2, 1, 435)

        ' 106 − 3 = 103. The integers follow the same pattern as the Control 328CT taps: 8, 1, 4,
        ' 1.
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", True, False, 8, "34W tap", 103, 43, 0, 8, 1, 4, 1, 435)
        ' 101 = 104 − 3 against the 68W row at 9. Every row here is 3 below the 68W row at the
        ' same ceiling.
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 9, "34W tap", 101, 67, 0, 8, 1, 4, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 10, "34W tap", 100, 96, 0, 8, 1, 4, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 11, "34W tap", 98, 132, 0, 8, 1, 4, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 12, "34W tap", 97, 173, 0, 8, 1, 4, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 13, "34W tap", 96, 216, 0, 8, 1, 4, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 14, "34W tap", 95, 269, 0, 8, 1, 4, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 15, "34W tap", 94, 319, 0, 8, 1, 4, 1, 435)
        ' 94 repeats at 15 and 16, the same 0 step as the 68W group.
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 16, "34W tap", 94, 384, 0, 8, 1, 4, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 17, "34W tap", 93, 453, 0, 8, 1, 4, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 18, "34W tap", 92, 517, 0, 8, 1, 4, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 19, "34W tap", 92, 595, 0, 8, 1, 4, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 20, "34W tap", 91, 693, 0, 8, 1, 4, 1, 435)

        ' 103 − 3 = 100. The integers are 8, 1, 8, 1.
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", True, False, 8, "17W tap", 100, 43, 0, 8, 1, 8, 1, 435)
        ' 98 = 101 − 3 against the 34W row at 9.
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 9, "17W tap", 98, 67, 0, 8, 1, 8, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 10, "17W tap", 97, 96, 0, 8, 1, 8, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 11, "17W tap", 95, 132, 0, 8, 1, 8, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 12, "17W tap", 94, 173, 0, 8, 1, 8, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 13, "17W tap", 93, 216, 0, 8, 1, 8, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 14, "17W tap", 92, 269, 0, 8, 1, 8, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 15, "17W tap", 91, 319, 0, 8, 1, 8, 1, 435)
        ' 90 at 16 is 4 below the 34W row (94) and returns to 3 below at 17 (90 against 93). The
        ' 17W groups of the earlier swivelling models step the same way.
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 16, "17W tap", 90, 384, 0, 8, 1, 8, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 17, "17W tap", 90, 453, 0, 8, 1, 8, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 18, "17W tap", 89, 517, 0, 8, 1, 8, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 19, "17W tap", 89, 595, 0, 8, 1, 8, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 20, "17W tap", 88, 693, 0, 8, 1, 8, 1, 435)

        ' 100 − 3 = 97 on the row at 8 and 97 − 12 = 85 on the row at 20.
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", True, False, 8, "8.5W tap (for 70V systems only)", 97, 43, 0, 8, 1, 8, 1, 435)
        ' 95 = 98 − 3 against the 17W row at 9.
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 9, "8.5W tap (for 70V systems only)", 95, 67, 0, 8, 1, 8, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 10, "8.5W tap (for 70V systems only)", 94, 96, 0, 8, 1, 8, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 11, "8.5W tap (for 70V systems only)", 92, 132, 0, 8, 1, 8, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 12, "8.5W tap (for 70V systems only)", 91, 173, 0, 8, 1, 8, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 13, "8.5W tap (for 70V systems only)", 90, 216, 0, 8, 1, 8, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 14, "8.5W tap (for 70V systems only)", 89, 269, 0, 8, 1, 8, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 15, "8.5W tap (for 70V systems only)", 88, 319, 0, 8, 1, 8, 1, 435)
        ' 87 at 16 and 17 stays 3 below the 17W rows (90, 90).
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 16, "8.5W tap (for 70V systems only)", 87, 384, 0, 8, 1, 8, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 17, "8.5W tap (for 70V systems only)", 87, 453, 0, 8, 1, 8, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 18, "8.5W tap (for 70V systems only)", 86, 517, 0, 8, 1, 8, 1, 435)
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 19, "8.5W tap (for 70V systems only)", 86, 595, 0, 8, 1, 8, 1, 435)
        ' 85 at 20 ends this model string. The next series starts its eighth-argument column at
        ' 41.
        mControl.AddSpeaker("Control 321CT", "Control 312CS Subwoofer", False, False, 20, "8.5W tap (for 70V systems only)", 85, 693, 0, 8, 1, 8, 1, 435)

        'Control 322C Series
        mControl.AddSpeaker("Control 322C", "Control 312CS Subwoofer", True, True, 8, "8 ohm", 115, 41, 0, 1, 2, 1, 4, 575)
        ' The highest starting level in this file, 115. The eighth argument starts at 41, with 41
        ' × 4 = 164 against 165 at 12. The integers are 1, 2, 1, 4 and the last argument is 575.
        mControl.AddSpeaker("Control 322C", "Control 312CS Subwoofer", False, True, 9, "8 ohm", 113, 64, 0, 1, 2, 1, 4, 575)
        ' 112 = 115 − 3, and 92 at 10 is against 41 × 2.25 ≈ 92.
        mControl.AddSpeaker("Control 322C", "Control 312CS Subwoofer", False, True, 10, "8 ohm", 112, 92, 0, 1, 2, 1, 4, 575)
        mControl.AddSpeaker("Control 322C", "Control 312CS Subwoofer", False, True, 11, "8 ohm", 110, 126, 0, 1, 2, 1, 4, 575)
        mControl.AddSpeaker("Control 322C", "Control 312CS Subwoofer", False, True, 12, "8 ohm", 109, 165, 0, 1, 2, 1, 4, 575)
        mControl.AddSpeaker("Control 322C", "Control 312CS Subwoofer", False, True, 13, "8 ohm", 108, 206, 0, 1, 2, 1, 4, 575)
        mControl.AddSpeaker("Control 322C", "Control 312CS Subwoofer", False, True, 14, "8 ohm", 107, 256, 0, 1, 2, 1, 4, 575)
        ' 107 repeats the level at 14, so the drop from the row at 8 is 8 at 15. The other
        ' swivelling impedance groups have dropped 9 by 15.
        mControl.AddSpeaker("Control 322C", "Control 312CS Subwoofer", False, True, 15, "8 ohm", 107, 304, 0, 1, 2, 1, 4, 575)
        ' 106 at 16 is 115 − 9, the same drop at 16 as the other swivelling impedance groups, so
        ' the difference is confined to the row at 15.
        mControl.AddSpeaker("Control 322C", "Control 312CS Subwoofer", False, True, 16, "8 ohm", 106, 366, 0, 1, 2, 1, 4, 575)
        mControl.AddSpeaker("Control 322C", "Control 312CS Subwoofer", False, True, 17, "8 ohm", 105, 431, 0, 1, 2, 1, 4, 575)
        mControl.AddSpeaker("Control 322C", "Control 312CS Subwoofer", False, True, 18, "8 ohm", 104, 492, 0, 1, 2, 1, 4, 575)
        mControl.AddSpeaker("Control 322C", "Control 312CS Subwoofer", False, True, 19, "8 ohm", 104, 567, 0, 1, 2, 1, 4, 575)
        ' 660 at 20 is against 41 × 16 = 656. No other group in this file uses the integers 1, 2,
        ' 1, 4.
        mControl.AddSpeaker("Control 322C", "Control 312CS Subwoofer", False, True, 20, "8 ohm", 103, 660, 0, 1, 2, 1, 4, 575)

        ' 6 below the 8-ohm row (115 → 109). The last argument is 625 for every Control 322CT row.
        ' The integers are 3, 1, 2, 1.
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", True, False, 8, "100W tap", 109, 41, 0, 3, 1, 2, 1, 625)
        ' 107 = 113 − 6 against the 8-ohm row at 9.
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 9, "100W tap", 107, 64, 0, 3, 1, 2, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 10, "100W tap", 106, 92, 0, 3, 1, 2, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 11, "100W tap", 104, 126, 0, 3, 1, 2, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 12, "100W tap", 103, 165, 0, 3, 1, 2, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 13, "100W tap", 102, 206, 0, 3, 1, 2, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 14, "100W tap", 101, 256, 0, 3, 1, 2, 1, 625)
        ' 100 at 15 is 7 below the 8-ohm row (107). This is the only row of the group where the
        ' gap is not 6, because the impedance group repeats 107 at 14 and 15.
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 15, "100W tap", 100, 304, 0, 3, 1, 2, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 16, "100W tap", 100, 366, 0, 3, 1, 2, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 17, "100W tap", 99, 431, 0, 3, 1, 2, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 18, "100W tap", 98, 492, 0, 3, 1, 2, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 19, "100W tap", 98, 567, 0, 3, 1, 2, 1, 625)
        ' 97 at 20 is 109 − 12. The integers 3, 1, 2, 1 appear only on this tap group.
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 20, "100W tap", 97, 660, 0, 3, 1, 2, 1, 625)

        ' 50W is half of 100W, so 109 − 3 = 106. The integers are 6, 1, 3, 1.
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", True, False, 8, "50W tap", 106, 41, 0, 6, 1, 3, 1, 625)
        ' 104 = 107 − 3 against the 100W row at 9. Every row here is 3 below the 100W row at the
        ' same ceiling.
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 9, "50W tap", 104, 64, 0, 6, 1, 3, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 10, "50W tap", 103, 92, 0, 6, 1, 3, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 11, "50W tap", 101, 126, 0, 6, 1, 3, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 12, "50W tap", 100, 165, 0, 6, 1, 3, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 13, "50W tap", 99, 206, 0, 6, 1, 3, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 14, "50W tap", 98, 256, 0, 6, 1, 3, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 15, "50W tap", 97, 304, 0, 6, 1, 3, 1, 625)
        ' 97 at 15 and 16 repeats in the same place as the 100W group's 100.
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 16, "50W tap", 97, 366, 0, 6, 1, 3, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 17, "50W tap", 96, 431, 0, 6, 1, 3, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 18, "50W tap", 95, 492, 0, 6, 1, 3, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 19, "50W tap", 95, 567, 0, 6, 1, 3, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 20, "50W tap", 94, 660, 0, 6, 1, 3, 1, 625)

        ' 106 − 3 = 103. The integers change to 8, 1, 6, 1 for this tap only.
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", True, False, 8, "25W tap", 103, 41, 0, 8, 1, 6, 1, 625)
        ' 101 = 104 − 3 against the 50W row at 9.
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 9, "25W tap", 101, 64, 0, 8, 1, 6, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 10, "25W tap", 100, 92, 0, 8, 1, 6, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 11, "25W tap", 98, 126, 0, 8, 1, 6, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 12, "25W tap", 97, 165, 0, 8, 1, 6, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 13, "25W tap", 96, 206, 0, 8, 1, 6, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 14, "25W tap", 95, 256, 0, 8, 1, 6, 1, 625)
        ' 94 at 15 is 109 − 15 against the 100W row at 8. The 9 comes from the 100W group's drop
        ' from 8 to 15, and the 6 from two halvings of tap power.
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 15, "25W tap", 94, 304, 0, 8, 1, 6, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 16, "25W tap", 94, 366, 0, 8, 1, 6, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 17, "25W tap", 93, 431, 0, 8, 1, 6, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 18, "25W tap", 92, 492, 0, 8, 1, 6, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 19, "25W tap", 92, 567, 0, 8, 1, 6, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 20, "25W tap", 91, 660, 0, 8, 1, 6, 1, 625)

        ' 103 − 3 = 100 on the row at 8. The integers are 8, 1, 8, 1.
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", True, False, 8, "12.5W tap (for 70V systems only)", 100, 41, 0, 8, 1, 8, 1, 625)
        ' 98 = 101 − 3 against the 25W row at 9, and 12.5W is half of 25W.
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 9, "12.5W tap (for 70V systems only)", 98, 64, 0, 8, 1, 8, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 10, "12.5W tap (for 70V systems only)", 97, 92, 0, 8, 1, 8, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 11, "12.5W tap (for 70V systems only)", 95, 126, 0, 8, 1, 8, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 12, "12.5W tap (for 70V systems only)", 94, 165, 0, 8, 1, 8, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 13, "12.5W tap (for 70V systems only)", 93, 206, 0, 8, 1, 8, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 14, "12.5W tap (for 70V systems only)", 92, 256, 0, 8, 1, 8, 1, 625)
        ' 91 at 15 and 16 stays 3 below the 25W rows (94, 94).
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 15, "12.5W tap (for 70V systems only)", 91, 304, 0, 8, 1, 8, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 16, "12.5W tap (for 70V systems only)", 91, 366, 0, 8, 1, 8, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 17, "12.5W tap (for 70V systems only)", 90, 431, 0, 8, 1, 8, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 18, "12.5W tap (for 70V systems only)", 89, 492, 0, 8, 1, 8, 1, 625)
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 19, "12.5W tap (for 70V systems only)", 89, 567, 0, 8, 1, 8, 1, 625)
        ' 88 at 20 ends the last swivelling series. The rows that follow change the second
        ' argument and use only tap labels, with False in the fourth argument on every row.
        mControl.AddSpeaker("Control 322CT", "Control 312CS Subwoofer", False, False, 20, "12.5W tap (for 70V systems only)", 88, 660, 0, 8, 1, 8, 1, 625)

        'Commercial Subwoofer models
        'confusion over whether to list 8 or 4 ohm...8 ohm based on average
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", True, False, 8, "5W tap", "92", 116, 0, 8, 1, 4, 1, 19)
        ' 90 = 92 − 2. These models pass the level quoted again. Each model's first group is
        ' already a tap group, so none of their rows carries True in the fourth argument.
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 9, "5W tap", "90", 181, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 10, "5W tap", "89", 262, 0, 8, 1, 4, 1, 19)
        ' 88 at 11 is 4 below the row at 8, the same drop at 11 as the first models in the file,
        ' not the 5 of the impedance series.
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 11, "5W tap", "88", 356, 0, 8, 1, 4, 1, 19)
        ' 465 at 12 is against 116 × 4 = 464. Each entry is 3.62 to 3.66 times the second model's
        ' entry at the same ceiling.
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 12, "5W tap", "86", 465, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 13, "5W tap", "85", 589, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 14, "5W tap", "84", 738, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 15, "5W tap", "83", 873, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 16, "5W tap", "82", 1046, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 17, "5W tap", "82", 1212, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 18, "5W tap", "81", 1424, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 19, "5W tap", "81", 1596, 0, 8, 1, 4, 1, 19)
        ' 80 at 20 is 92 − 12. 1921 is the second largest eighth argument in the file, after the
        ' 2605 of the first model.
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 20, "5W tap", "80", 1921, 0, 8, 1, 4, 1, 19)

        ' 92 − 3 = 89 on the row at 8. The eighth-argument column (116 … 1921) is repeated in all
        ' four groups of this model.
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", True, False, 8, "2.5W tap", "89", 116, 0, 8, 1, 4, 1, 19)
        ' 87 = 90 − 3 against the 5W row at 9. Every row here is 3 below the 5W row at the same
        ' ceiling.
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 9, "2.5W tap", "87", 181, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 10, "2.5W tap", "86", 262, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 11, "2.5W tap", "85", 356, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 12, "2.5W tap", "83", 465, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 13, "2.5W tap", "82", 589, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 14, "2.5W tap", "81", 738, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 15, "2.5W tap", "80", 873, 0, 8, 1, 4, 1, 19)
        ' 79 at 16 and 17 keeps the 5W group's 0 step (82, 82).
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 16, "2.5W tap", "79", 1046, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 17, "2.5W tap", "79", 1212, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 18, "2.5W tap", "78", 1424, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 19, "2.5W tap", "78", 1596, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 20, "2.5W tap", "77", 1921, 0, 8, 1, 4, 1, 19)

        ' 1.3W is rounded from half of 2.5W and still takes the full 3: 89 → 86.
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", True, False, 8, "1.3W tap", "86", 116, 0, 8, 1, 4, 1, 19)
        ' 84 = 87 − 3 against the 2.5W row at 9.
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 9, "1.3W tap", "84", 181, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 10, "1.3W tap", "83", 262, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 11, "1.3W tap", "82", 356, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 12, "1.3W tap", "80", 465, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 13, "1.3W tap", "79", 589, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 14, "1.3W tap", "78", 738, 0, 8, 1, 4, 1, 19)
        ' 77 at 15 is 83 − 6 against the 5W row.
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 15, "1.3W tap", "77", 873, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 16, "1.3W tap", "76", 1046, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 17, "1.3W tap", "76", 1212, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 18, "1.3W tap", "75", 1424, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 19, "1.3W tap", "75", 1596, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 20, "1.3W tap", "74", 1921, 0, 8, 1, 4, 1, 19)

        ' 86 − 3 = 83 on the row at 8 and 83 − 12 = 71 on the row at 20.
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", True, False, 8, "0.7W tap", "83", 116, 0, 8, 1, 4, 1, 19)
        ' 81 = 84 − 3 against the 1.3W row at 9. The integers 8, 1, 4, 1 and the last argument 19
        ' hold on all four groups of this model.
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 9, "0.7W tap", "81", 181, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 10, "0.7W tap", "80", 262, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 11, "0.7W tap", "79", 356, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 12, "0.7W tap", "77", 465, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 13, "0.7W tap", "76", 589, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 14, "0.7W tap", "75", 738, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 15, "0.7W tap", "74", 873, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 16, "0.7W tap", "73", 1046, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 17, "0.7W tap", "73", 1212, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 18, "0.7W tap", "72", 1424, 0, 8, 1, 4, 1, 19)
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 19, "0.7W tap", "72", 1596, 0, 8, 1, 4, 1, 19)
        ' 71 at 20 ends this model string. The next model string keeps the second argument but
        ' starts a lower eighth-argument column at 65.
        mControl.AddSpeaker("CSS8004 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 20, "0.7W tap", "71", 1921, 0, 8, 1, 4, 1, 19)

        ' The level starts at 98 and the eighth argument at 65, with 65 × 4 = 260 against 261 at
        ' 12. The last argument, 25, and the integers 2, 1, 1, 1 are shared by every row of this
        ' model.
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", True, False, 8, "5W tap", "98", 65, 0, 2, 1, 1, 1, 25)
        ' 96 = 98 − 2, the same first step as the previous model's groups.
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 9, "5W tap", "96", 101, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 10, "5W tap", "95", 147, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 11, "5W tap", "94", 200, 0, 2, 1, 1, 1, 25)
        ' 92 at 12 is 98 − 6. It is 6 above the previous model's 5W level at 12 (86), and that gap
        ' of 6 holds on every row.
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 12, "5W tap", "92", 261, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 13, "5W tap", "91", 330, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 14, "5W tap", "90", 414, 0, 2, 1, 1, 1, 25)
        ' 490 at 15 is against 65 × (11/4)² ≈ 492. Each entry is 2.02 to 2.05 times the second
        ' model's entry at the same ceiling.
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 15, "5W tap", "89", 490, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 16, "5W tap", "88", 587, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 17, "5W tap", "88", 680, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 18, "5W tap", "87", 799, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 19, "5W tap", "87", 895, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 20, "5W tap", "86", 1077, 0, 2, 1, 1, 1, 25)

        ' 98 − 3 = 95. The tap labels repeat the CSS8004 set (5W down to 0.7W).
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", True, False, 8, "2.5W tap", "95", 65, 0, 2, 1, 1, 1, 25)
        ' 93 = 96 − 3 against the 5W row at 9. Each row is 3 below the 5W row at the same ceiling.
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 9, "2.5W tap", "93", 101, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 10, "2.5W tap", "92", 147, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 11, "2.5W tap", "91", 200, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 12, "2.5W tap", "89", 261, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 13, "2.5W tap", "88", 330, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 14, "2.5W tap", "87", 414, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 15, "2.5W tap", "86", 490, 0, 2, 1, 1, 1, 25)
        ' 85 at 16 and 17 keeps the 0 step of the 5W group.
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 16, "2.5W tap", "85", 587, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 17, "2.5W tap", "85", 680, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 18, "2.5W tap", "84", 799, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 19, "2.5W tap", "84", 895, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 20, "2.5W tap", "83", 1077, 0, 2, 1, 1, 1, 25)

        ' 95 − 3 = 92 on the row at 8.
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", True, False, 8, "1.3W tap", "92", 65, 0, 2, 1, 1, 1, 25)
        ' 90 = 93 − 3 against the 2.5W row at 9.
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 9, "1.3W tap", "90", 101, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 10, "1.3W tap", "89", 147, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 11, "1.3W tap", "88", 200, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 12, "1.3W tap", "86", 261, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 13, "1.3W tap", "85", 330, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 14, "1.3W tap", "84", 414, 0, 2, 1, 1, 1, 25)
        ' 83 at 15 is 89 − 6 against the 5W row.
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 15, "1.3W tap", "83", 490, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 16, "1.3W tap", "82", 587, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 17, "1.3W tap", "82", 680, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 18, "1.3W tap", "81", 799, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 19, "1.3W tap", "81", 895, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 20, "1.3W tap", "80", 1077, 0, 2, 1, 1, 1, 25)


        ' 92 − 3 = 89 on the row at 8 and 89 − 12 = 77 on the row at 20.
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", True, False, 8, "0.7W tap", "89", 65, 0, 2, 1, 1, 1, 25)
        ' 87 = 90 − 3 against the 1.3W row at 9.
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 9, "0.7W tap", "87", 101, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 10, "0.7W tap", "86", 147, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 11, "0.7W tap", "85", 200, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 12, "0.7W tap", "83", 261, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 13, "0.7W tap", "82", 330, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 14, "0.7W tap", "81", 414, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 15, "0.7W tap", "80", 490, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 16, "0.7W tap", "79", 587, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 17, "0.7W tap", "79", 680, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 18, "0.7W tap", "78", 799, 0, 2, 1, 1, 1, 25)
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 19, "0.7W tap", "78", 895, 0, 2, 1, 1, 1, 25)
        ' 77 at 20 ends this model string. The next model adds a tap group above 5W, so its four
        ' groups start at 10W rather than 5W.
        mControl.AddSpeaker("CSS8008 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 20, "0.7W tap", "77", 1077, 0, 2, 1, 1, 1, 25)

        ' The level starts at 102 and the eighth argument at 62, with 62 × (5/4)² ≈ 97 against 96
        ' at 9. This model adds a 10W tap above the 5W tap. The last argument, 34, is on every
        ' row.
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", True, False, 8, "10W tap", "102", 62, 0, 2, 1, 1, 1, 34)
        ' 100 = 102 − 2. The row-to-row drops from here to 20 match those of the previous two
        ' models.
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 9, "10W tap", "100", 96, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 10, "10W tap", "99", 139, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 11, "10W tap", "98", 189, 0, 2, 1, 1, 1, 34)
        ' 246 at 12 is against 62 × 4 = 248. Each entry is 1.92 to 1.94 times the second model's
        ' entry at the same ceiling.
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 12, "10W tap", "96", 246, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 13, "10W tap", "95", 312, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 14, "10W tap", "94", 391, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 15, "10W tap", "93", 462, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 16, "10W tap", "92", 554, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 17, "10W tap", "92", 642, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 18, "10W tap", "91", 755, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 19, "10W tap", "91", 846, 0, 2, 1, 1, 1, 34)
        ' 90 at 20 is 102 − 12, and 1018 sits above 62 × 16 = 992.
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 20, "10W tap", "90", 1018, 0, 2, 1, 1, 1, 34)

        ' 10W halved gives 102 − 3 = 99. All other arguments match the 10W group.
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", True, False, 8, "5W tap", "99", 62, 0, 2, 1, 1, 1, 34)
        ' 97 = 100 − 3 against the 10W row at 9. Each row here is 3 below the 10W row at the same
        ' ceiling.
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 9, "5W tap", "97", 96, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 10, "5W tap", "96", 139, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 11, "5W tap", "95", 189, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 12, "5W tap", "93", 246, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 13, "5W tap", "92", 312, 0, 2, 1, 1, 1, 34)
        ' 91 at 14 is 1 above the previous model's 5W level at 14 (90). The 1 gap holds on every
        ' row, so the two models' 5W groups are not interchangeable.
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 14, "5W tap", "91", 391, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 15, "5W tap", "90", 462, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 16, "5W tap", "89", 554, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 17, "5W tap", "89", 642, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 18, "5W tap", "88", 755, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 19, "5W tap", "88", 846, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 20, "5W tap", "87", 1018, 0, 2, 1, 1, 1, 34)

        ' 99 − 3 = 96 on the row at 8.
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", True, False, 8, "2.5W tap", "96", 62, 0, 2, 1, 1, 1, 34)
        ' 94 = 97 − 3 against the 5W row at 9.
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 9, "2.5W tap", "94", 96, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 10, "2.5W tap", "93", 139, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 11, "2.5W tap", "92", 189, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 12, "2.5W tap", "90", 246, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 13, "2.5W tap", "89", 312, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 14, "2.5W tap", "88", 391, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 15, "2.5W tap", "87", 462, 0, 2, 1, 1, 1, 34)
        ' 86 at 16 and 17 keeps the 0 step that the 10W group has at the same rows (92, 92).
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 16, "2.5W tap", "86", 554, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 17, "2.5W tap", "86", 642, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 18, "2.5W tap", "85", 755, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 19, "2.5W tap", "85", 846, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 20, "2.5W tap", "84", 1018, 0, 2, 1, 1, 1, 34)

        ' 96 − 3 = 93 on the row at 8 and 93 − 12 = 81 on the row at 20. This is the last row
        ' group added to the catalogue.
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", True, False, 8, "1.3W tap", "93", 62, 0, 2, 1, 1, 1, 34)
        ' 91 = 94 − 3 against the 2.5W row at 9, which is three steps of 3 below the 10W row at 9
        ' (100 − 9).
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 9, "1.3W tap", "91", 96, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 10, "1.3W tap", "90", 139, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 11, "1.3W tap", "89", 189, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 12, "1.3W tap", "87", 246, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 13, "1.3W tap", "86", 312, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 14, "1.3W tap", "85", 391, 0, 2, 1, 1, 1, 34)
        ' 84 at 15 is 93 − 9 against the 10W row. Going from 10W to 1.3W is counted as three
        ' halvings here, where 10·log10(1.3/10) ≈ −8.9.
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 15, "1.3W tap", "84", 462, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 16, "1.3W tap", "83", 554, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 17, "1.3W tap", "83", 642, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 18, "1.3W tap", "82", 755, 0, 2, 1, 1, 1, 34)
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 19, "1.3W tap", "82", 846, 0, 2, 1, 1, 1, 34)
        ' 81 at 20 is the final AddSpeaker row. The flag reset after it is the constructor's last
        ' statement.
        mControl.AddSpeaker("CSS8018 (25V/70V/100V)", "Control 19 Subwoofer", False, False, 20, "1.3W tap", "81", 1018, 0, 2, 1, 1, 1, 34)

        ' Runs only after every AddSpeaker call has returned, so a newly built instance is marked
        ' as having no refreshed results.
        mResultsRefreshed = False
    End Sub




End Class
