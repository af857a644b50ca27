''' <summary>
''' Holds a Count and a Correct counter for each of 54 keys. The class only stores the numbers and
''' computes no percentage, so any ratio is left to the caller.
''' </summary>
Public Class CharacterPercentages
#Region "Properties"
    ''' <summary>
    ''' Long fields start at zero in every new instance, so a fresh object holds a session where
    ''' nothing has been asked yet. There is no reset method: clearing statistics means setting each
    ''' property back to zero or creating a new instance. Nothing here limits a value: negatives are
    ''' accepted, and Correct is never checked against Count.
    ''' </summary>
    Private mlngA_Count As Long
    ''' <summary>
    ''' A_Count and A_Correct form one key's pair, and every key follows the same Name_Count and
    ''' Name_Correct pattern. Because CharacterPercentages is a class, assigning an instance to a
    ''' second variable shares one set of counters. A snapshot of a session therefore needs a new
    ''' instance with each property copied across.
    ''' </summary>
    Private mlngA_Correct As Long
    Private mlngS_Count As Long
    Private mlngS_Correct As Long
    Private mlngD_Count As Long
    Private mlngD_Correct As Long
    Private mlngF_Count As Long
    Private mlngF_Correct As Long
    Private mlngJ_Count As Long
    Private mlngJ_Correct As Long
    Private mlngK_Count As Long
    Private mlngK_Correct As Long
    Private mlngL_Count As Long
    Private mlngL_Correct As Long
    Private mlngSemi_Count As Long
    Private mlngSemi_Correct As Long
    ''' <summary>
    ''' Some pairs declare Correct before Count. Field order carries no meaning, because each field
    ''' is reached only through its own property.
    ''' </summary>
    Private mlngG_Correct As Long
    Private mlngG_Count As Long
    Private mlngH_Correct As Long
    Private mlngH_Count As Long
    Private mlngApostrophe_Correct As Long
    Private mlngApostrophe_Count As Long
    ''' <summary>
    ''' Enter, Caps Lock, Tab, Shift, Control, Alt and Space are counted like character keys, each
    ''' with its own pair.
    ''' </summary>
    Private mlngEnter_Correct As Long
    Private mlngEnter_Count As Long
    Private mlngCAPS_Correct As Long
    Private mlngCAPS_Count As Long
    Private mlngTab_Correct As Long
    Private mlngTab_Count As Long
    Private mlngQ_Correct As Long
    Private mlngQ_Count As Long
    Private mlngW_Correct As Long
    Private mlngW_Count As Long
    Private mlngE_Correct As Long
    Private mlngE_Count As Long
    Private mlngR_Correct As Long
    Private mlngR_Count As Long
    Private mlngT_Correct As Long
    Private mlngT_Count As Long
    Private mlngY_Correct As Long
    Private mlngY_Count As Long
    Private mlngU_Correct As Long
    Private mlngU_Count As Long
    Private mlngI_Correct As Long
    Private mlngI_Count As Long
    Private mlngO_Correct As Long
    Private mlngO_Count As Long
    Private mlngP_Correct As Long
    Private mlngP_Count As Long
    Private mlngLeftBracket_Correct As Long
    Private mlngLeftBracket_Count As Long
    Private mlngRightBracket_Correct As Long
    Private mlngRightBracket_Count As Long
    Private mlngBackSlash_Correct As Long
    Private mlngBackSlash_Count As Long
    ''' <summary>
    ''' Shift has a single pair. Whether a shifted character also adds to Shift_Count, and to
    ''' Shift_Correct on a hit, is decided entirely by the caller, because nothing here links Shift
    ''' to any other key.
    ''' </summary>
    Private mlngShift_Correct As Long
    Private mlngShift_Count As Long
    Private mlngZ_Correct As Long
    Private mlngZ_Count As Long
    Private mlngX_Correct As Long
    Private mlngX_Count As Long
    Private mlngC_Correct As Long
    Private mlngC_Count As Long
    Private mlngV_Correct As Long
    Private mlngV_Count As Long
    Private mlngB_Correct As Long
    Private mlngB_Count As Long
    Private mlngN_Correct As Long
    Private mlngN_Count As Long
    Private mlngM_Correct As Long
    Private mlngM_Count As Long
    Private mlngComma_Correct As Long
    Private mlngComma_Count As Long
    Private mlngPeriod_Correct As Long
    Private mlngPeriod_Count As Long
    Private mlngForwardSlash_Correct As Long
    Private mlngForwardSlash_Count As Long
    Private mlngControl_Correct As Long
    Private mlngControl_Count As Long
    Private mlngAlt_Correct As Long
    Private mlngAlt_Count As Long
    Private mlngSpace_Correct As Long
    Private mlngSpace_Count As Long
    Private mlngLeftApostrophe_Correct As Long
    Private mlngLeftApostrophe_Count As Long
    Private mlngOne_Correct As Long
    Private mlngOne_Count As Long
    Private mlngTwo_Correct As Long
    Private mlngTwo_Count As Long
    Private mlngThree_Correct As Long
    Private mlngThree_Count As Long
    Private mlngFour_Correct As Long
    Private mlngFour_Count As Long
    Private mlngFive_Correct As Long
    Private mlngFive_Count As Long
    Private mlngSix_Correct As Long
    Private mlngSix_Count As Long
    Private mlngSeven_Correct As Long
    Private mlngSeven_Count As Long
    Private mlngEight_Correct As Long
    Private mlngEight_Count As Long
    Private mlngNine_Correct As Long
    Private mlngNine_Count As Long
    Private mlngZero_Correct As Long
    Private mlngZero_Count As Long
    Private mlngDash_Correct As Long
    Private mlngDash_Count As Long
    Private mlngEqual_Correct As Long
    ''' <summary>
    ''' Every counter is a Long (Int64), so it can reach 9,223,372,036,854,775,807. At that point
    ''' Equal_Count += 1 raises OverflowException under VB's default integer checks instead of
    ''' wrapping to a negative value.
    ''' </summary>
    Private mlngEqual_Count As Long

    ''' <summary>
    ''' Every property is a plain get/set over its own field, with no side effects and no change
    ''' notification. Bumping a counter means reading it and writing it back, for example
    ''' Equal_Count += 1.
    ''' </summary>
    Public Property Equal_Count() As Long
        Get
            ' The getter hands back a copy of the Long value. Changing the returned number leaves
            ' the field untouched, and only the setter writes it.
            Return mlngEqual_Count
        End Get
        Set(ByVal Value As Long)
            ' The setter accepts any Long, so saved statistics are restored by assigning each
            ' stored value back. For example, Equal_Count = 24 and Equal_Correct = 18 after
            ' loading brings back the 0.75 ratio.
            mlngEqual_Count = Value
        End Set
    End Property

    ''' <summary>
    ''' Correct counts hits for the key whose Count holds how often it was asked, so the two should
    ''' move together, with Correct at or below Count. With Long operands, VB's / returns a Double.
    ''' For example, 18 correct of 24 asked gives 0.75, while 0 of 0 gives NaN and 5 of 0 gives
    ''' Infinity instead of an exception. Check Count for zero before showing a percentage.
    ''' </summary>
    Public Property Equal_Correct() As Long
        Get
            Return mlngEqual_Correct
        End Get
        Set(ByVal Value As Long)
            ' No event is raised when Equal_Correct changes. A label showing this key's percentage
            ' must be refreshed by whatever code performs the write.
            mlngEqual_Correct = Value
        End Set
    End Property
    ''' <summary>
    ''' For a whole-number percentage without floating point, multiply before integer division.
    ''' Dash_Correct * 100 \ Dash_Count with 7 correct of 9 gives 700 \ 9 = 77, because \ truncates.
    ''' Written as 7 \ 9 * 100, the division truncates to 0 first and the result is 0.
    ''' </summary>
    Public Property Dash_Count() As Long
        Get
            Return mlngDash_Count
        End Get
        Set(ByVal Value As Long)
            mlngDash_Count = Value
        End Set
    End Property

    ''' <summary>
    ''' A hit should raise both Dash_Count and Dash_Correct, and a miss only Dash_Count. Raising
    ''' Correct alone pushes the ratio above 1: for example, 5 correct of 4 asked gives 1.25.
    ''' </summary>
    Public Property Dash_Correct() As Long
        Get
            Return mlngDash_Correct
        End Get
        Set(ByVal Value As Long)
            mlngDash_Correct = Value
        End Set
    End Property

    ''' <summary>
    ''' Digit keys use spelled-out names from One to Zero because a VB identifier cannot start with
    ''' a digit.
    ''' </summary>
    Public Property Zero_Count() As Long
        Get
            ' The class has no indexer or collection, so code that loops over keys must name each
            ' property in turn, Zero included, or find them by the Name_Count and Name_Correct
            ' naming pattern.
            Return mlngZero_Count
        End Get
        Set(ByVal Value As Long)
            mlngZero_Count = Value
        End Set
    End Property

    ''' <summary>
    ''' Rounding the percentage with Math.Round uses banker's rounding by default. 5 of 8 is 62.5
    ''' percent and rounds to 62, while 7 of 8 is 87.5 percent and rounds to 88.
    ''' </summary>
    Public Property Zero_Correct() As Long
        Get
            Return mlngZero_Correct
        End Get
        Set(ByVal Value As Long)
            mlngZero_Correct = Value
        End Set
    End Property

    ''' <summary>
    ''' Formatting the Double ratio with ToString("0%") multiplies by 100 and rounds for display. 2
    ''' correct of 3 asked gives 0.666..., which is shown as 67%.
    ''' </summary>
    Public Property Nine_Count() As Long
        Get
            Return mlngNine_Count
        End Get
        Set(ByVal Value As Long)
            mlngNine_Count = Value
        End Set
    End Property
    Public Property Nine_Correct() As Long
        Get
            Return mlngNine_Correct
        End Get
        Set(ByVal Value As Long)
            mlngNine_Correct = Value
        End Set
    End Property
    ''' <summary>
    ''' The class offers no total, so the number of questions in a session is the sum of every
    ''' Name_Count property, added up by the caller.
    ''' </summary>
    Public Property Eight_Count() As Long
        Get
            Return mlngEight_Count
        End Get
        Set(ByVal Value As Long)
            mlngEight_Count = Value
        End Set
    End Property
    ''' <summary>
    ''' Overall accuracy should be the sum of all Correct over the sum of all Count, not the mean of
    ''' per-key ratios. Keys at 1 of 1 and 9 of 19 give 10 of 20, which is 0.5. The mean of their
    ''' ratios, 1.0 and about 0.47, comes to about 0.74.
    ''' </summary>
    Public Property Eight_Correct() As Long
        Get
            Return mlngEight_Correct
        End Get
        Set(ByVal Value As Long)
            mlngEight_Correct = Value
        End Set
    End Property
    ''' <summary>
    ''' Count and Correct are written by separate calls. A reader on another thread between the two
    ''' writes can see Seven_Count already raised without Seven_Correct, for example 10 asked and 10
    ''' correct read as 11 and 10.
    ''' </summary>
    Public Property Seven_Count() As Long
        Get
            Return mlngSeven_Count
        End Get
        Set(ByVal Value As Long)
            mlngSeven_Count = Value
        End Set
    End Property
    Public Property Seven_Correct() As Long
        Get
            Return mlngSeven_Correct
        End Get
        Set(ByVal Value As Long)
            mlngSeven_Correct = Value
        End Set
    End Property
    ''' <summary>
    ''' A ratio means little on a small sample. A single miss on a key asked once reads as 0 of 1,
    ''' or 0 percent, while the same miss among 50 asks reads as 49 of 50, or 98 percent, so
    ''' Six_Count shows how much weight a ratio deserves.
    ''' </summary>
    Public Property Six_Count() As Long
        Get
            Return mlngSix_Count
        End Get
        Set(ByVal Value As Long)
            mlngSix_Count = Value
        End Set
    End Property
    Public Property Six_Correct() As Long
        Get
            Return mlngSix_Correct
        End Get
        Set(ByVal Value As Long)
            mlngSix_Correct = Value
        End Set
    End Property
    ''' <summary>
    ''' Five_Count += 1 runs the getter, adds 1 and runs the setter as separate steps. Two threads
    ''' bumping this key at once can both read 4 and both write 5, losing one count.
    ''' </summary>
    Public Property Five_Count() As Long
        Get
            Return mlngFive_Count
        End Get
        Set(ByVal Value As Long)
            mlngFive_Count = Value
        End Set
    End Property
    Public Property Five_Correct() As Long
        Get
            Return mlngFive_Correct
        End Get
        Set(ByVal Value As Long)
            mlngFive_Correct = Value
        End Set
    End Property

    ''' <summary>
    ''' Property order follows neither the field order nor the keyboard; Four, for instance, is
    ''' declared before Three, One and Two. Callers reach each key only by name, so the order here
    ''' has no effect on behavior.
    ''' </summary>
    Public Property Four_Count() As Long
        Get
            Return mlngFour_Count
        End Get
        Set(ByVal Value As Long)
            mlngFour_Count = Value
        End Set
    End Property
    Public Property Four_Correct() As Long
        Get
            Return mlngFour_Correct
        End Get
        Set(ByVal Value As Long)
            mlngFour_Correct = Value
        End Set
    End Property
    Public Property Three_Count() As Long
        Get
            Return mlngThree_Count
        End Get
        Set(ByVal Value As Long)
            mlngThree_Count = Value
        End Set
    End Property
    Public Property Three_Correct() As Long
        Get
            Return mlngThree_Correct
        End Get
        Set(ByVal Value As Long)
            mlngThree_Correct = Value
        End Set
    End Property
    Public Property One_Count() As Long
        Get
            Return mlngOne_Count
        End Get
        Set(ByVal Value As Long)
            mlngOne_Count = Value
        End Set
    End Property
    Public Property One_Correct() As Long
        Get
            Return mlngOne_Correct
        End Get
        Set(ByVal Value As Long)
            mlngOne_Correct = Value
        End Set
    End Property
    Public Property Two_Count() As Long
        Get
            Return mlngTwo_Count
        End Get

        Set(ByVal Value As Long)
            mlngTwo_Count = Value
        End Set
    End Property
    Public Property Two_Correct() As Long
        Get
            Return mlngTwo_Correct
        End Get

        Set(ByVal Value As Long)
            mlngTwo_Correct = Value
        End Set
    End Property
    ''' <summary>
    ''' LeftApostrophe and Apostrophe are separate pairs, so a hit on one never changes the other's
    ''' counters. A caller mapping a typed character to a property must choose exactly one of the
    ''' two.
    ''' </summary>
    Public Property LeftApostrophe_Count() As Long
        Get
            Return mlngLeftApostrophe_Count
        End Get
        Set(ByVal Value As Long)
            mlngLeftApostrophe_Count = Value
        End Set
    End Property
    Public Property LeftApostrophe_Correct() As Long
        Get
            Return mlngLeftApostrophe_Correct
        End Get
        Set(ByVal Value As Long)
            mlngLeftApostrophe_Correct = Value
        End Set
    End Property
    ''' <summary>
    ''' With Option Strict On, storing Space_Count in an Integer needs CInt, which throws
    ''' OverflowException above 2,147,483,647. Keeping results as Long avoids that conversion.
    ''' </summary>
    Public Property Space_Count() As Long
        Get
            Return mlngSpace_Count
        End Get
        Set(ByVal Value As Long)
            mlngSpace_Count = Value
        End Set
    End Property
    Public Property Space_Correct() As Long
        Get
            Return mlngSpace_Correct
        End Get
        Set(ByVal Value As Long)
            mlngSpace_Correct = Value
        End Set
    End Property
    Public Property Alt_Count() As Long
        Get
            Return mlngAlt_Count
        End Get
        Set(ByVal Value As Long)
            mlngAlt_Count = Value
        End Set
    End Property
    Public Property Alt_Correct() As Long
        Get
            Return mlngAlt_Correct
        End Get
        Set(ByVal Value As Long)
            mlngAlt_Correct = Value
        End Set
    End Property
    ''' <summary>
    ''' Control, Alt and Shift each have a single pair, so this class does not tell the left key
    ''' from the right one.
    ''' </summary>
    Public Property Control_Count() As Long
        Get
            Return mlngControl_Count
        End Get
        Set(ByVal Value As Long)
            mlngControl_Count = Value
        End Set
    End Property
    Public Property Control_Correct() As Long
        Get
            Return mlngControl_Correct
        End Get
        Set(ByVal Value As Long)
            mlngControl_Correct = Value
        End Set
    End Property
    Public Property ForwardSlash_Count() As Long
        Get
            Return mlngForwardSlash_Count
        End Get
        Set(ByVal Value As Long)
            mlngForwardSlash_Count = Value
        End Set
    End Property
    Public Property ForwardSlash_Correct() As Long
        Get
            Return mlngForwardSlash_Correct
        End Get
        Set(ByVal Value As Long)
            mlngForwardSlash_Correct = Value
        End Set
    End Property
    Public Property Period_Count() As Long
        Get
            Return mlngPeriod_Count
        End Get
        Set(ByVal Value As Long)
            mlngPeriod_Count = Value
        End Set
    End Property
    Public Property Period_Correct() As Long
        Get
            Return mlngPeriod_Correct
        End Get
        Set(ByVal Value As Long)
            mlngPeriod_Correct = Value
        End Set
    End Property
    ''' <summary>
    ''' Multiplying by 100 after the Double division keeps the fraction: 3 / 8 * 100 is 37.5. By
    ''' contrast, 3 \ 8 * 100 is 0, because \ truncates 0.375 to 0 before the multiplication.
    ''' </summary>
    Public Property Comma_Count() As Long
        Get
            Return mlngComma_Count
        End Get
        Set(ByVal Value As Long)
            mlngComma_Count = Value
        End Set
    End Property
    Public Property Comma_Correct() As Long
        Get
            Return mlngComma_Correct
        End Get
        Set(ByVal Value As Long)
            mlngComma_Correct = Value
        End Set
    End Property
    ''' <summary>
    ''' An error rate comes from Count minus Correct over Count. 25 asked with 20 correct gives 5 /
    ''' 25 = 0.2, the complement of the 0.8 accuracy.
    ''' </summary>
    Public Property M_Count() As Long
        Get
            Return mlngM_Count
        End Get
        Set(ByVal Value As Long)
            mlngM_Count = Value
        End Set
    End Property
    Public Property M_Correct() As Long
        Get
            Return mlngM_Correct
        End Get
        Set(ByVal Value As Long)
            mlngM_Correct = Value
        End Set
    End Property
    Public Property N_Count() As Long
        Get
            Return mlngN_Count
        End Get
        Set(ByVal Value As Long)
            mlngN_Count = Value
        End Set
    End Property
    Public Property N_Correct() As Long
        Get
            Return mlngN_Correct
        End Get
        Set(ByVal Value As Long)
            mlngN_Correct = Value
        End Set
    End Property
    Public Property B_Count() As Long
        Get
            Return mlngB_Count
        End Get
        Set(ByVal Value As Long)
            mlngB_Count = Value
        End Set
    End Property
    Public Property B_Correct() As Long
        Get
            Return mlngB_Correct
        End Get
        Set(ByVal Value As Long)
            mlngB_Correct = Value
        End Set
    End Property
    Public Property V_Count() As Long
        Get
            Return mlngV_Count
        End Get
        Set(ByVal Value As Long)
            mlngV_Count = Value
        End Set
    End Property
    Public Property V_Correct() As Long
        Get
            Return mlngV_Correct
        End Get
        Set(ByVal Value As Long)
            mlngV_Correct = Value
        End Set
    End Property
    Public Property C_Count() As Long
        Get
            Return mlngC_Count
        End Get
        Set(ByVal Value As Long)
            mlngC_Count = Value
        End Set
    End Property
    Public Property C_Correct() As Long
        Get
            Return mlngC_Correct
        End Get
        Set(ByVal Value As Long)
            mlngC_Correct = Value
        End Set
    End Property
    ''' <summary>
    ''' Ranking keys by Count or Correct alone measures how often they were asked, not how well they
    ''' were typed. X at 2 of 10 and Z at 2 of 2 share a Correct of 2 but stand at 0.2 and 1.0.
    ''' </summary>
    Public Property X_Count() As Long
        Get
            Return mlngX_Count
        End Get
        Set(ByVal Value As Long)
            mlngX_Count = Value
        End Set
    End Property
    Public Property X_Correct() As Long
        Get
            Return mlngX_Correct
        End Get
        Set(ByVal Value As Long)
            mlngX_Correct = Value
        End Set
    End Property
    Public Property Z_Count() As Long
        Get
            Return mlngZ_Count
        End Get
        Set(ByVal Value As Long)
            mlngZ_Count = Value
        End Set
    End Property
    Public Property Z_Correct() As Long
        Get
            Return mlngZ_Correct
        End Get
        Set(ByVal Value As Long)
            mlngZ_Correct = Value
        End Set
    End Property
    Public Property Shift_Count() As Long
        Get
            Return mlngShift_Count
        End Get
        Set(ByVal Value As Long)
            mlngShift_Count = Value
        End Set
    End Property
    Public Property Shift_Correct() As Long
        Get
            Return mlngShift_Correct
        End Get
        Set(ByVal Value As Long)
            mlngShift_Correct = Value
        End Set
    End Property
    Public Property BackSlash_Count() As Long
        Get
            Return mlngBackSlash_Count
        End Get
        Set(ByVal Value As Long)
            mlngBackSlash_Count = Value
        End Set
    End Property
    Public Property BackSlash_Correct() As Long
        Get
            Return mlngBackSlash_Correct
        End Get
        Set(ByVal Value As Long)
            mlngBackSlash_Correct = Value
        End Set
    End Property
    Public Property LeftBracket_Count() As Long
        Get
            Return mlngLeftBracket_Count
        End Get
        Set(ByVal Value As Long)
            mlngLeftBracket_Count = Value
        End Set
    End Property
    Public Property LeftBracket_Correct() As Long
        Get
            Return mlngLeftBracket_Correct
        End Get
        Set(ByVal Value As Long)
            mlngLeftBracket_Correct = Value
        End Set
    End Property

    Public Property RightBracket_Count() As Long
        Get
            Return mlngRightBracket_Count
        End Get
        Set(ByVal Value As Long)
            mlngRightBracket_Count = Value
        End Set
    End Property
    Public Property RightBracket_Correct() As Long
        Get
            Return mlngRightBracket_Correct
        End Get
        Set(ByVal Value As Long)
            mlngRightBracket_Correct = Value
        End Set
    End Property
    ''' <summary>
    ''' Double division keeps fractions that Long arithmetic drops. 1 of 3 gives 0.333..., and times
    ''' 100 that is 33.33..., which needs a format such as "0.0" to show as 33.3.
    ''' </summary>
    Public Property P_Count() As Long
        Get
            Return mlngP_Count
        End Get
        Set(ByVal Value As Long)
            mlngP_Count = Value
        End Set
    End Property
    Public Property P_Correct() As Long
        Get
            Return mlngP_Correct
        End Get
        Set(ByVal Value As Long)
            mlngP_Correct = Value
        End Set
    End Property
    Public Property O_Count() As Long
        Get
            Return mlngO_Count
        End Get
        Set(ByVal Value As Long)
            mlngO_Count = Value
        End Set
    End Property
    Public Property O_Correct() As Long
        Get
            Return mlngO_Correct
        End Get
        Set(ByVal Value As Long)
            mlngO_Correct = Value
        End Set
    End Property
    Public Property I_Count() As Long
        Get
            Return mlngI_Count
        End Get
        Set(ByVal Value As Long)
            mlngI_Count = Value
        End Set
    End Property
    Public Property I_Correct() As Long
        Get
            Return mlngI_Correct
        End Get
        Set(ByVal Value As Long)
            mlngI_Correct = Value
        End Set
    End Property
    Public Property U_Count() As Long
        Get
            Return mlngU_Count
        End Get
        Set(ByVal Value As Long)
            mlngU_Count = Value
        End Set
    End Property
    Public Property U_Correct() As Long
        Get
            Return mlngU_Correct
        End Get
        Set(ByVal Value As Long)
            mlngU_Correct = Value
        End Set
    End Property
    Public Property Y_Count() As Long
        Get
            Return mlngY_Count
        End Get
        Set(ByVal Value As Long)
            mlngY_Count = Value
        End Set
    End Property
    Public Property Y_Correct() As Long
        Get
            Return mlngY_Correct
        End Get
        Set(ByVal Value As Long)
            mlngY_Correct = Value
        End Set
    End Property
    Public Property T_Count() As Long
        Get
            Return mlngT_Count
        End Get
        Set(ByVal Value As Long)
            mlngT_Count = Value
        End Set
    End Property
    Public Property T_Correct() As Long
        Get
            Return mlngT_Correct
        End Get
        Set(ByVal Value As Long)
            mlngT_Correct = Value
        End Set
    End Property
    Public Property R_Count() As Long
        Get
            Return mlngR_Count
        End Get
        Set(ByVal Value As Long)
            mlngR_Count = Value
        End Set
    End Property
    Public Property R_Correct() As Long
        Get
            Return mlngR_Correct
        End Get
        Set(ByVal Value As Long)
            mlngR_Correct = Value
        End Set
    End Property
    ''' <summary>
    ''' Frequently asked keys build large counts, but Long stays exact well past any session.
    ''' Converting to Double for the ratio is also exact for whole numbers up to
    ''' 9,007,199,254,740,992.
    ''' </summary>
    Public Property E_Count() As Long
        Get
            Return mlngE_Count
        End Get
        Set(ByVal Value As Long)
            mlngE_Count = Value
        End Set
    End Property
    Public Property E_Correct() As Long
        Get
            Return mlngE_Correct
        End Get
        Set(ByVal Value As Long)
            mlngE_Correct = Value
        End Set
    End Property
    Public Property W_Count() As Long
        Get
            Return mlngW_Count
        End Get
        Set(ByVal Value As Long)
            mlngW_Count = Value
        End Set
    End Property
    Public Property W_Correct() As Long
        Get
            Return mlngW_Correct
        End Get
        Set(ByVal Value As Long)
            mlngW_Correct = Value
        End Set
    End Property
    Public Property Q_Count() As Long
        Get
            Return mlngQ_Count
        End Get
        Set(ByVal Value As Long)
            mlngQ_Count = Value
        End Set
    End Property
    Public Property Q_Correct() As Long
        Get
            Return mlngQ_Correct
        End Get
        Set(ByVal Value As Long)
            mlngQ_Correct = Value
        End Set
    End Property
    Public Property Tab_Count() As Long
        Get
            Return mlngTab_Count
        End Get
        Set(ByVal Value As Long)
            mlngTab_Count = Value
        End Set
    End Property
    Public Property Tab_Correct() As Long
        Get
            Return mlngTab_Correct
        End Get
        Set(ByVal Value As Long)
            mlngTab_Correct = Value
        End Set
    End Property
    ''' <summary>
    ''' When sorting by weakest key, equal ratios such as 3 of 4 and 30 of 40, both 0.75, can be
    ''' separated by Count so that the better-sampled key ranks as the more certain result.
    ''' </summary>
    Public Property A_Count() As Long
        Get
            Return mlngA_Count
        End Get
        Set(ByVal Value As Long)
            mlngA_Count = Value
        End Set
    End Property
    Public Property A_Correct() As Long
        Get
            Return mlngA_Correct
        End Get
        Set(ByVal Value As Long)
            mlngA_Correct = Value
        End Set
    End Property
    Public Property Enter_Count() As Long
        Get
            Return mlngEnter_Count
        End Get
        Set(ByVal Value As Long)
            mlngEnter_Count = Value
        End Set
    End Property
    Public Property Enter_Correct() As Long
        Get
            Return mlngEnter_Correct
        End Get
        Set(ByVal Value As Long)
            mlngEnter_Correct = Value
        End Set
    End Property
    Public Property S_Count() As Long
        Get
            Return mlngS_Count
        End Get
        Set(ByVal Value As Long)
            mlngS_Count = Value
        End Set
    End Property
    Public Property S_Correct() As Long
        Get
            Return mlngS_Correct
        End Get
        Set(ByVal Value As Long)
            mlngS_Correct = Value
        End Set
    End Property
    ''' <summary>
    ''' Differences between two snapshots of the same key show recent progress. D at 40 correct of
    ''' 50 earlier and 70 of 80 now means 30 of 30 in between, even though the overall ratio moved
    ''' only from 0.8 to 0.875.
    ''' </summary>
    Public Property D_Count() As Long
        Get
            Return mlngD_Count
        End Get
        Set(ByVal Value As Long)
            mlngD_Count = Value
        End Set
    End Property
    Public Property D_Correct() As Long
        Get
            Return mlngD_Correct
        End Get
        Set(ByVal Value As Long)
            mlngD_Correct = Value
        End Set
    End Property
    Public Property F_Count() As Long
        Get
            Return mlngF_Count
        End Get
        Set(ByVal Value As Long)
            mlngF_Count = Value
        End Set
    End Property

    Public Property F_Correct() As Long
        Get
            Return mlngF_Correct
        End Get
        Set(ByVal Value As Long)
            mlngF_Correct = Value
        End Set
    End Property

    Public Property G_Count() As Long
        Get
            Return mlngG_Count
        End Get
        Set(ByVal Value As Long)
            mlngG_Count = Value
        End Set
    End Property

    Public Property G_Correct() As Long
        Get
            Return mlngG_Correct
        End Get
        Set(ByVal Value As Long)
            mlngG_Correct = Value
        End Set
    End Property

    Public Property J_Count() As Long
        Get
            Return mlngJ_Count
        End Get
        Set(ByVal Value As Long)
            mlngJ_Count = Value
        End Set
    End Property

    Public Property J_Correct() As Long
        Get
            Return mlngJ_Correct
        End Get
        Set(ByVal Value As Long)
            mlngJ_Correct = Value
        End Set
    End Property

    Public Property K_Count() As Long
        Get
            Return mlngK_Count
        End Get
        Set(ByVal Value As Long)
            mlngK_Count = Value
        End Set
    End Property

    Public Property K_Correct() As Long
        Get
            Return mlngK_Correct
        End Get
        Set(ByVal Value As Long)
            mlngK_Correct = Value
        End Set
    End Property

    Public Property Apostrophe_Count() As Long
        Get
            Return mlngApostrophe_Count
        End Get
        Set(ByVal Value As Long)
            mlngApostrophe_Count = Value
        End Set
    End Property
    Public Property Apostrophe_Correct() As Long
        Get
            Return mlngApostrophe_Correct
        End Get
        Set(ByVal Value As Long)
            mlngApostrophe_Correct = Value
        End Set
    End Property
    Public Property L_Count() As Long
        Get
            Return mlngL_Count
        End Get
        Set(ByVal Value As Long)
            mlngL_Count = Value
        End Set
    End Property
    Public Property L_Correct() As Long
        Get
            Return mlngL_Correct
        End Get
        Set(ByVal Value As Long)
            mlngL_Correct = Value
        End Set
    End Property
    ''' <summary>
    ''' Rounding to the nearest whole percent with integers needs half the divisor added first:
    ''' (H_Correct * 100 + H_Count \ 2) \ H_Count. This turns 2 of 3 into (200 + 1) \ 3 = 67, where
    ''' plain truncation gives 66.
    ''' </summary>
    Public Property H_Count() As Long
        Get
            Return mlngH_Count
        End Get
        Set(ByVal Value As Long)
            mlngH_Count = Value
        End Set
    End Property
    Public Property H_Correct() As Long
        Get
            Return mlngH_Correct
        End Get
        Set(ByVal Value As Long)
            mlngH_Correct = Value
        End Set
    End Property
    Public Property Semi_Count() As Long
        Get
            Return mlngSemi_Count
        End Get
        Set(ByVal Value As Long)
            mlngSemi_Count = Value
        End Set
    End Property
    Public Property Semi_Correct() As Long
        Get
            Return mlngSemi_Correct
        End Get
        Set(ByVal Value As Long)
            mlngSemi_Correct = Value
        End Set
    End Property
    ''' <summary>
    ''' CAPS is written in capitals in both field and property. Because VB names are
    ''' case-insensitive, Caps_Count or caps_count in calling code reaches this same property.
    ''' </summary>
    Public Property CAPS_Count() As Long
        Get
            Return mlngCAPS_Count
        End Get
        Set(ByVal Value As Long)
            mlngCAPS_Count = Value
        End Set
    End Property
    ''' <summary>
    ''' A new key needs two Long fields and two properties in this same shape. Pointing a new
    ''' property at an existing field would make two keys share one counter, so every increment
    ''' would appear under both names.
    ''' </summary>
    Public Property CAPS_Correct() As Long
        Get
            Return mlngCAPS_Correct
        End Get
        Set(ByVal Value As Long)
            mlngCAPS_Correct = Value
        End Set
    End Property
#End Region
End Class
