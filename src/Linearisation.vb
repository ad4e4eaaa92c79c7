''' <summary>
''' Plain holder with one private field and one property per value. No setter validates or
''' cross-checks anything: counts, limits and levels are stored exactly as given. Nothing ties a
''' count to the fixed number of slots, which is 20 linearisation pairs, 10 temperatures and a 5 by
''' 10 concentration grid. Getters only return the field, so reading has no side effects.
''' </summary>
Public Class Linearisation
    ''' <summary>
    ''' String fields start as String.Empty rather than Nothing. A setter given Nothing stores
    ''' Nothing, so a caller can still read Nothing back.
    ''' </summary>
    Private mModuleDescription As String = String.Empty
    ''' <summary>
    ''' Each of these texts is stored on its own. No property builds one string from another, so
    ''' SensorSerialNumber and ModuleSerialNumber may hold the same text or different text, and
    ''' setting one never changes the other. Reading any of them before it is set gives an empty
    ''' string.
    ''' </summary>
    Private mSensorManufacturer As String = String.Empty
    Private mSensorIdentification As String = String.Empty
    Private mSensorSerialNumber As String = String.Empty
    Private mDateOfManufacture As String = String.Empty
    Private mModuleSerialNumber As String = String.Empty
    ''' <summary>
    ''' UShort fields hold 0 to 65535 and Single fields hold floating-point values. All start at
    ''' zero until set.
    ''' </summary>
    Private mModuleType As UShort = 0
    ''' <summary>
    ''' A whole number from 0 to 65535. CharacterisationConfigVersion, ProdConfigRevision and
    ''' IdentifyingVersion are separate fields as well. None of these is copied into another and no
    ''' member compares them, so a caller that needs them to agree must set each one itself.
    ''' </summary>
    Private mConfigurationVersion As UShort = 0
    ''' <summary>
    ''' UInt32 runs from 0 to 4294967295. A value such as 70000 can be stored here, although the
    ''' same number is beyond the 65535 that mModuleType or mModuleSubType can hold.
    ''' </summary>
    Private mUniqueModuleType As UInt32 = 0
    Private mModuleSubType As UShort = 0
    ''' <summary>
    ''' A revision number apart from mConfigurationVersion. No member compares the two or requires
    ''' one to follow the other, so either can be raised, lowered or left at 0 without touching the
    ''' other.
    ''' </summary>
    Private mProdConfigRevision As UShort = 0
    ''' <summary>
    ''' Kept apart from mDefaultCalibrationLevel and mDefaultCalLevel further down. All three are
    ''' Singles that start at 0.0 and none is copied into another, so setting BumpCalLevel alone
    ''' leaves both default levels as they were.
    ''' </summary>
    Private mBumpCalLevel As Single = 0.0
    ''' <summary>
    ''' First of three level and type pairs. Each level is a Single and each type a UShort. Nothing
    ''' ranks the three levels, so AlarmTwoLevel may be set below AlarmOneLevel and stays that way.
    ''' Each type also keeps its last value when only its level is set.
    ''' </summary>
    Private mAlarmOneLevel As Single = 0.0
    Private mAlarmOneType As UShort = 0
    Private mAlarmTwoLevel As Single = 0.0
    Private mAlarmTwoType As UShort = 0
    Private mAlarmThreeLevel As Single = 0.0
    Private mAlarmThreeType As UShort = 0
    ''' <summary>
    ''' Both are plain UShort values. No member here formats DisplayName, DisplayUnits or any level
    ''' with them, so changing either one affects only what its own getter returns.
    ''' </summary>
    Private mDisplayDecimalPoint As UShort = 0
    Private mZeroSuppression As UShort = 0
    Private mDisplayName As String = String.Empty
    Private mDisplayUnits As String = String.Empty
    ''' <summary>
    ''' The low and high pass levels are never compared with each other. A low level of 50.0 with a
    ''' high level of 40.0 is stored exactly as given and read back unchanged.
    ''' </summary>
    Private mBumpTestPassLowLevel As Single = 0.0
    Private mBumpTestPassHighLevel As Single = 0.0
    Private mDefaultCalibrationLevel As Single = 0.0
    ''' <summary>
    ''' The two alarm levels are independent Singles. STWATime further down is a separate UShort,
    ''' and this class never applies it to either level or to any other value.
    ''' </summary>
    Private mSTWAAlarmLevel As Single = 0.0
    Private mLTWAAlarmLevel As Single = 0.0
    Private mAutoZeroSpan As Single = 0.0
    ''' <summary>
    ''' OnCurrent, OffCurrent and PowerControl are three independent UShort values from 0 to 65535.
    ''' Nothing checks that one exceeds another, and none of them is derived from the others.
    ''' </summary>
    Private mOnCurrent As UShort = 0
    Private mOffCurrent As UShort = 0
    Private mPowerControl As UShort = 0
    ''' <summary>
    ''' Initialised with the integer literal 0 rather than 0.0. It widens to the same Single zero,
    ''' so these two fields start exactly like the other Single fields.
    ''' </summary>
    Private mAmbientGasLevel As Single = 0
    Private mPellistorSaverLevel As Single = 0
    Private mSTWATime As UShort = 0
    ''' <summary>
    ''' A version number of its own. It is not compared with mConfigurationVersion or
    ''' mProdConfigRevision, and none of the three changes when another is set.
    ''' </summary>
    Private mCharacterisationConfigVersion As UShort = 0
    ''' <summary>
    ''' Both start times are whole UShort values, while UpdateTime below is a Single. Only
    ''' UpdateTime can hold a fraction such as 0.5, and a start time with a fractional part has to
    ''' be rounded before it can be stored.
    ''' </summary>
    Private mColdStartTime As UShort = 0
    Private mWarmStartTime As UShort = 0
    Private mUpdateTime As Single = 0.0
    ''' <summary>
    ''' Another whole-number UShort time, independent of the two start times and of UpdateTime. No
    ''' member adds or compares any of these times.
    ''' </summary>
    Private mTransferredConfigCompleteTime As UShort = 0
    Private mDampingLevel As UShort = 0
    ''' <summary>
    ''' Backs the BaudRate property. The field writes the rate part in lower case. Visual Basic
    ''' identifiers ignore case, so a new member named mBaudRate would clash with this field rather
    ''' than sit beside it.
    ''' </summary>
    Private mBaudrate As UShort = 0
    ''' <summary>
    ''' Stored as a UShort number rather than an enumeration. Any value from 0 to 65535 is accepted,
    ''' and this class gives no particular value a meaning.
    ''' </summary>
    Private mParity As UShort = 0
    Private mModbusMessageTurnaroundDelay As UShort = 0
    ''' <summary>
    ''' Signed, like mTempHighLimit below. The two limits are not ordered when set: a low limit of
    ''' 50 with a high limit of -20 is kept exactly as given.
    ''' </summary>
    Private mTempLowLimit As Short = 0
    ''' <summary>
    ''' This has no initializer, but a Short field still starts at 0 like the rest. Short is signed,
    ''' so this and the low limit can hold values from -32768 to 32767, below zero included.
    ''' </summary>
    Private mTempHighLimit As Short
    ''' <summary>
    ''' The low and high supply values are separate UShort fields. Like the temperature limits, they
    ''' have no ordering check, so the low value may exceed the high one.
    ''' </summary>
    Private mProcessorVCCLow As UShort = 0
    Private mProcessorVCCHigh As UShort = 0
    ''' <summary>
    ''' Single, so fractional values are kept. No other value in the class is scaled by it or
    ''' converted with it.
    ''' </summary>
    Private mADCRefVoltage As Single = 0.0
    ''' <summary>
    ''' Whole months from 0 to 65535, with no conversion to years or days. It is not combined
    ''' anywhere in this class with the free-text mDateOfManufacture.
    ''' </summary>
    Private mNominalLifeInMonths As UShort = 0
    ''' <summary>
    ''' Three fault levels, each an independent Single. None is checked against Range, the alarm
    ''' levels or the calibration limits.
    ''' </summary>
    Private mObscurationFaultLevel As Single = 0.0
    Private mZeroFaultLevel As Single = 0.0
    Private mSpanFaultLevel As Single = 0.0
    ''' <summary>
    ''' A UShort rather than a Boolean, so any value from 0 to 65535 can be stored and read back.
    ''' This class gives no special meaning to any particular value.
    ''' </summary>
    Private mZeroDisabled As UShort = 0
    ''' <summary>
    ''' IdentifyingName and IdentifyingUnits are separate from DisplayName and DisplayUnits. Setting
    ''' one pair leaves the other pair as it was, so the two pairs may hold different text.
    ''' </summary>
    Private mIdentifyingName As String = String.Empty
    Private mIdentifyingUnits As String = String.Empty
    ''' <summary>
    ''' Backs the Range property. It is a Single like the levels, and it bounds none of them: an
    ''' alarm level above Range is stored without any check.
    ''' </summary>
    Private mRange As Single = 0.0
    Private mIdentifyingVersion As UShort = 0
    ''' <summary>
    ''' A Single that no member multiplies or divides by. Storing 0.0 here therefore causes no
    ''' arithmetic inside this class, and whatever is stored is returned as is.
    ''' </summary>
    Private mIdealGain As Single = 0.0
    ''' <summary>
    ''' Production and field calibration limits form two independent lower and upper pairs. Neither
    ''' pair is checked that its lower value is not above its upper value, and neither pair limits
    ''' the other.
    ''' </summary>
    Private mProdCalLowerLimit As Single = 0.0
    Private mProdCalUpperLimit As Single = 0.0
    Private mFieldCalLowerLimit As Single = 0.0
    Private mFieldCalUpperLimit As Single = 0.0
    ''' <summary>
    ''' Stored as given, with no clamp to any range. Negative values are kept as well as positive
    ''' ones.
    ''' </summary>
    Private mZeroShiftFraction As Single = 0.0
    Private mDefaultCalLevel As Single = 0.0
    ''' <summary>
    ''' Kept apart from the twenty point pairs below, and never checked against them.
    ''' </summary>
    Private mNoLinearizationPoints As UShort = 0
    ''' <summary>
    ''' Each Apparent field pairs with the Actual field of the same number. The indexed lookups read
    ''' both by that number.
    ''' </summary>
    Private mApparentGasPoint1 As Single = 0.0
    ''' <summary>
    ''' Partner of mApparentGasPoint1. ActualGasPoint(1) reaches it through the ActualGasPoint1
    ''' property rather than by reading this field directly.
    ''' </summary>
    Private mActualGasPoint1 As Single = 0.0
    Private mApparentGasPoint2 As Single = 0.0
    Private mActualGasPoint2 As Single = 0.0
    Private mApparentGasPoint3 As Single = 0.0
    Private mActualGasPoint3 As Single = 0.0
    Private mApparentGasPoint4 As Single = 0.0
    Private mActualGasPoint4 As Single = 0.0
    Private mApparentGasPoint5 As Single = 0.0
    Private mActualGasPoint5 As Single = 0.0
    Private mApparentGasPoint6 As Single = 0.0
    Private mActualGasPoint6 As Single = 0.0
    Private mApparentGasPoint7 As Single = 0.0
    Private mActualGasPoint7 As Single = 0.0
    Private mApparentGasPoint8 As Single = 0.0
    Private mActualGasPoint8 As Single = 0.0
    Private mApparentGasPoint9 As Single = 0.0
    Private mActualGasPoint9 As Single = 0.0
    Private mApparentGasPoint10 As Single = 0.0
    Private mActualGasPoint10 As Single = 0.0
    Private mApparentGasPoint11 As Single = 0.0
    Private mActualGasPoint11 As Single = 0.0
    Private mApparentGasPoint12 As Single = 0.0
    Private mActualGasPoint12 As Single = 0.0
    Private mApparentGasPoint13 As Single = 0.0
    Private mActualGasPoint13 As Single = 0.0
    Private mApparentGasPoint14 As Single = 0.0
    Private mActualGasPoint14 As Single = 0.0
    Private mApparentGasPoint15 As Single = 0.0
    Private mActualGasPoint15 As Single = 0.0
    Private mApparentGasPoint16 As Single = 0.0
    Private mActualGasPoint16 As Single = 0.0
    Private mApparentGasPoint17 As Single = 0.0
    Private mActualGasPoint17 As Single = 0.0
    Private mApparentGasPoint18 As Single = 0.0
    Private mActualGasPoint18 As Single = 0.0
    Private mApparentGasPoint19 As Single = 0.0
    Private mActualGasPoint19 As Single = 0.0
    ''' <summary>
    ''' The last point pair. The idx 20 branch in each indexed lookup reads one of these two fields
    ''' through its property.
    ''' </summary>
    Private mApparentGasPoint20 As Single = 0.0
    Private mActualGasPoint20 As Single = 0.0
    ''' <summary>
    ''' Placed between the point pairs and the temperature block, but neither indexed lookup reads
    ''' it. It can be reached only through TableIssue.
    ''' </summary>
    Private mTableIssue As UShort = 0
    ''' <summary>
    ''' Ten signed whole-number temperature slots follow. This count is not enforced against them.
    ''' </summary>
    Private mNoTemperaturePoints As UShort = 0
    ''' <summary>
    ''' Each slot is Short, so it holds whole numbers from -32768 to 32767. A reading of 22.5 has to
    ''' be rounded before it can be stored.
    ''' </summary>
    Private mTemperaturePoint1 As Short = 0
    Private mTemperaturePoint2 As Short = 0
    Private mTemperaturePoint3 As Short = 0
    Private mTemperaturePoint4 As Short = 0
    Private mTemperaturePoint5 As Short = 0
    Private mTemperaturePoint6 As Short = 0
    Private mTemperaturePoint7 As Short = 0
    Private mTemperaturePoint8 As Short = 0
    Private mTemperaturePoint9 As Short = 0
    ''' <summary>
    ''' The tenth and last temperature slot. TemperaturePoint(10) reads it, and no index reaches
    ''' beyond it.
    ''' </summary>
    Private mTemperaturePoint10 As Short = 0
    ''' <summary>
    ''' The grid below always has five concentration slots per temperature, whatever this count
    ''' holds.
    ''' </summary>
    Private mNoGasConcentrations As UShort = 0

    ''' <summary>
    ''' Grid of five concentrations for each of ten temperatures. The fields are grouped by
    ''' temperature, but ConcentrationPoint takes the concentration number first.
    ''' </summary>
    Private mConcentration1Temperature1 As Single = 0.0
    ''' <summary>
    ''' The cell for concentration 1 at temperature 1, read by ConcentrationPoint(1, 1). The five
    ''' cells for temperature 1 run from here to mConcentration5Temperature1.
    ''' </summary>
    Private mConcentration2Temperature1 As Single = 0.0
    Private mConcentration3Temperature1 As Single = 0.0
    Private mConcentration4Temperature1 As Single = 0.0
    Private mConcentration5Temperature1 As Single = 0.0

    ''' <summary>
    ''' The temperature 2 cells start here. The fields are laid out temperature by temperature, but
    ''' field order has no effect on the lookup, which picks each cell by its property name.
    ''' </summary>
    Private mConcentration1Temperature2 As Single = 0.0
    Private mConcentration2Temperature2 As Single = 0.0
    Private mConcentration3Temperature2 As Single = 0.0
    Private mConcentration4Temperature2 As Single = 0.0
    Private mConcentration5Temperature2 As Single = 0.0

    Private mConcentration1Temperature3 As Single = 0.0
    Private mConcentration2Temperature3 As Single = 0.0
    Private mConcentration3Temperature3 As Single = 0.0
    Private mConcentration4Temperature3 As Single = 0.0
    Private mConcentration5Temperature3 As Single = 0.0

    Private mConcentration1Temperature4 As Single = 0.0
    Private mConcentration2Temperature4 As Single = 0.0
    Private mConcentration3Temperature4 As Single = 0.0
    Private mConcentration4Temperature4 As Single = 0.0
    Private mConcentration5Temperature4 As Single = 0.0

    Private mConcentration1Temperature5 As Single = 0.0
    Private mConcentration2Temperature5 As Single = 0.0
    Private mConcentration3Temperature5 As Single = 0.0
    Private mConcentration4Temperature5 As Single = 0.0
    Private mConcentration5Temperature5 As Single = 0.0

    Private mConcentration1Temperature6 As Single = 0.0
    Private mConcentration2Temperature6 As Single = 0.0
    Private mConcentration3Temperature6 As Single = 0.0
    Private mConcentration4Temperature6 As Single = 0.0
    Private mConcentration5Temperature6 As Single = 0.0

    Private mConcentration1Temperature7 As Single = 0.0
    Private mConcentration2Temperature7 As Single = 0.0
    Private mConcentration3Temperature7 As Single = 0.0
    Private mConcentration4Temperature7 As Single = 0.0
    Private mConcentration5Temperature7 As Single = 0.0

    Private mConcentration1Temperature8 As Single = 0.0
    Private mConcentration2Temperature8 As Single = 0.0
    Private mConcentration3Temperature8 As Single = 0.0
    Private mConcentration4Temperature8 As Single = 0.0
    Private mConcentration5Temperature8 As Single = 0.0

    Private mConcentration1Temperature9 As Single = 0.0
    Private mConcentration2Temperature9 As Single = 0.0
    Private mConcentration3Temperature9 As Single = 0.0
    Private mConcentration4Temperature9 As Single = 0.0
    Private mConcentration5Temperature9 As Single = 0.0

    Private mConcentration1Temperature10 As Single = 0.0
    Private mConcentration2Temperature10 As Single = 0.0
    Private mConcentration3Temperature10 As Single = 0.0
    Private mConcentration4Temperature10 As Single = 0.0
    ''' <summary>
    ''' The last cell of the grid, returned by ConcentrationPoint(5, 10).
    ''' </summary>
    Private mConcentration5Temperature10 As Single = 0.0
    ''' <summary>
    ''' Int32, while the other flag-like fields are UShort. It is exposed as UseIdealGasLaw.
    ''' </summary>
    Private mUseIdealGasLaw As Int32 = 0
    Private mVerificationCode As UInt32 = 0

    Public Property ModuleDescription() As String
        Get
            ' The field is copied into the local rc and rc is returned, which gives the same
            ' result as returning the field directly. For String, the returned reference points at
            ' the same immutable text, so a caller cannot alter the stored string through it.
            Dim rc As String = mModuleDescription
            Return rc
        End Get
        Set(ByVal value As String)
            ' Accepts empty text as well as Nothing. No length limit, trimming or character check
            ' is applied, so leading and trailing spaces are kept.
            mModuleDescription = value
        End Set
    End Property

    Public Property SensorManufacturer() As String
        Get
            Dim rc As String = mSensorManufacturer
            Return rc
        End Get
        Set(ByVal value As String)
            mSensorManufacturer = value
        End Set
    End Property

    Public Property SensorIdentification() As String
        Get
            Dim rc As String = mSensorIdentification
            Return rc
        End Get
        Set(ByVal value As String)
            mSensorIdentification = value
        End Set
    End Property

    Public Property SensorSerialNumber() As String
        Get
            Dim rc As String = mSensorSerialNumber
            Return rc
        End Get
        Set(ByVal value As String)
            mSensorSerialNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Kept as free text. Nothing in this class parses it or checks it as a date.
    ''' </summary>
    Public Property DateOfManufacture() As String
        Get
            Dim rc As String = mDateOfManufacture
            Return rc
        End Get
        Set(ByVal value As String)
            mDateOfManufacture = value
        End Set
    End Property

    Public Property ModuleSerialNumber() As String
        Get
            Dim rc As String = mModuleSerialNumber
            Return rc
        End Get
        Set(ByVal value As String)
            mModuleSerialNumber = value
        End Set
    End Property

    Public Property ModuleType() As UShort
        Get
            ' UShort is a value type, so the caller receives a copy, and changing that copy leaves
            ' mModuleType untouched. The same holds for every numeric getter in this class.
            Dim rc As UShort = mModuleType
            Return rc
        End Get
        Set(ByVal value As UShort)
            ' Any UShort is accepted, 0 included, and simply overwrites the previous value. No
            ' event is raised and no other field changes.
            mModuleType = value
        End Set
    End Property

    ''' <summary>
    ''' UInt32, while ModuleType and ModuleSubType are UShort. The three are stored independently
    ''' and none is derived from another.
    ''' </summary>
    Public Property UniqueModuleType() As UInt32
        Get
            ' Widening this UInt32 into Long keeps every value. Converting it into Integer fails
            ' for anything above 2147483647 under the default overflow checks.
            Dim rc As UInt32 = mUniqueModuleType
            Return rc
        End Get
        Set(ByVal value As UInt32)
            mUniqueModuleType = value
        End Set
    End Property


    Public Property ModuleSubType() As UShort
        Get
            Dim rc As UShort = mModuleSubType
            Return rc
        End Get
        Set(ByVal value As UShort)
            mModuleSubType = value
        End Set
    End Property

    Public Property ProdConfigRevision() As UShort
        Get
            Dim rc As UShort = mProdConfigRevision
            Return rc
        End Get
        Set(ByVal value As UShort)
            mProdConfigRevision = value
        End Set
    End Property

    Public Property BumpCalLevel() As Single
        Get
            Dim rc As Single = mBumpCalLevel
            Return rc
        End Get
        Set(ByVal value As Single)
            ' Stored at Single precision, about seven significant digits. Near 100000,
            ' neighbouring Single values are 0.0078125 apart, so 100000.05 is held as
            ' 100000.046875 and read back that way.
            mBumpCalLevel = value
        End Set
    End Property

    Public Property AlarmOneLevel() As Single
        Get
            Dim rc As Single = mAlarmOneLevel
            Return rc
        End Get
        Set(ByVal value As Single)
            ' Level and type are set separately. Setting AlarmOneLevel alone leaves AlarmOneType
            ' at its previous value, which is 0 on a new instance.
            mAlarmOneLevel = value
        End Set
    End Property

    Public Property AlarmOneType() As UShort
        Get
            Dim rc As UShort = mAlarmOneType
            Return rc
        End Get
        Set(ByVal value As UShort)
            mAlarmOneType = value
        End Set
    End Property

    Public Property AlarmTwoLevel() As Single
        Get
            Dim rc As Single = mAlarmTwoLevel
            Return rc
        End Get
        Set(ByVal value As Single)
            mAlarmTwoLevel = value
        End Set
    End Property

    Public Property AlarmTwoType() As UShort
        Get
            Dim rc As UShort = mAlarmTwoType
            Return rc
        End Get
        Set(ByVal value As UShort)
            mAlarmTwoType = value
        End Set
    End Property

    Public Property AlarmThreeLevel() As Single
        Get
            Dim rc As Single = mAlarmThreeLevel
            Return rc
        End Get
        Set(ByVal value As Single)
            mAlarmThreeLevel = value
        End Set
    End Property

    Public Property AlarmThreeType() As UShort
        Get
            Dim rc As UShort = mAlarmThreeType
            Return rc
        End Get
        Set(ByVal value As UShort)
            mAlarmThreeType = value
        End Set
    End Property

    Public Property DisplayDecimalPoint() As UShort
        Get
            Dim rc As UShort = mDisplayDecimalPoint
            Return rc
        End Get
        Set(ByVal value As UShort)
            ' The value is stored but not applied to any Single here. Readers of the levels get
            ' the full stored value whatever this holds.
            mDisplayDecimalPoint = value
        End Set
    End Property

    Public Property ZeroSuppression() As UShort
        Get
            Dim rc As UShort = mZeroSuppression
            Return rc
        End Get
        Set(ByVal value As UShort)
            mZeroSuppression = value
        End Set
    End Property

    Public Property DisplayName() As String
        Get
            Dim rc As String = mDisplayName
            Return rc
        End Get
        Set(ByVal value As String)
            mDisplayName = value
        End Set
    End Property

    Public Property DisplayUnits() As String
        Get
            Dim rc As String = mDisplayUnits
            Return rc
        End Get
        Set(ByVal value As String)
            ' The units text is not checked against IdentifyingUnits, so the two may differ.
            mDisplayUnits = value
        End Set
    End Property

    Public Property BumpTestPassLowLevel() As Single
        Get
            Dim rc As Single = mBumpTestPassLowLevel
            Return rc
        End Get
        Set(ByVal value As Single)
            mBumpTestPassLowLevel = value
        End Set
    End Property

    Public Property BumpTestPassHighLevel() As Single
        Get
            Dim rc As Single = mBumpTestPassHighLevel
            Return rc
        End Get
        Set(ByVal value As Single)
            mBumpTestPassHighLevel = value
        End Set
    End Property

    ''' <summary>
    ''' DefaultCalibrationLevel and DefaultCalLevel are backed by separate fields. Setting one
    ''' leaves the other unchanged, so a writer must set the one its reader uses.
    ''' </summary>
    Public Property DefaultCalibrationLevel() As Single
        Get
            Dim rc As Single = mDefaultCalibrationLevel
            Return rc
        End Get
        Set(ByVal value As Single)
            mDefaultCalibrationLevel = value
        End Set
    End Property


    Public Property DefaultCalLevel() As Single
        Get
            Dim rc As Single = mDefaultCalLevel
            Return rc
        End Get
        Set(ByVal value As Single)
            mDefaultCalLevel = value
        End Set
    End Property


    Public Property STWAAlarmLevel() As Single
        Get
            Dim rc As Single = mSTWAAlarmLevel
            Return rc
        End Get
        Set(ByVal value As Single)
            mSTWAAlarmLevel = value
        End Set
    End Property

    Public Property LTWAAlarmLevel() As Single
        Get
            Dim rc As Single = mLTWAAlarmLevel
            Return rc
        End Get
        Set(ByVal value As Single)
            mLTWAAlarmLevel = value
        End Set
    End Property

    Public Property AutoZeroSpan() As Single
        Get
            Dim rc As Single = mAutoZeroSpan
            Return rc
        End Get
        Set(ByVal value As Single)
            ' Any Single is kept, negative values included. No other member reads this value.
            mAutoZeroSpan = value
        End Set
    End Property

    Public Property OnCurrent() As UShort
        Get
            Dim rc As UShort = mOnCurrent
            Return rc
        End Get
        Set(ByVal value As UShort)
            mOnCurrent = value
        End Set
    End Property

    Public Property OffCurrent() As UShort
        Get
            Dim rc As UShort = mOffCurrent
            Return rc
        End Get
        Set(ByVal value As UShort)
            mOffCurrent = value
        End Set
    End Property

    Public Property PowerControl() As UShort
        Get
            Dim rc As UShort = mPowerControl
            Return rc
        End Get
        Set(ByVal value As UShort)
            mPowerControl = value
        End Set
    End Property

    Public Property AmbientGasLevel() As Single
        Get
            Dim rc As Single = mAmbientGasLevel
            Return rc
        End Get
        Set(ByVal value As Single)
            mAmbientGasLevel = value
        End Set
    End Property

    Public Property PellistorSaverLevel() As Single
        Get
            Dim rc As Single = mPellistorSaverLevel
            Return rc
        End Get
        Set(ByVal value As Single)
            mPellistorSaverLevel = value
        End Set
    End Property

    Public Property STWATime() As UShort
        Get
            Dim rc As UShort = mSTWATime
            Return rc
        End Get
        Set(ByVal value As UShort)
            mSTWATime = value
        End Set
    End Property

    Public Property CharacterisationConfigVersion() As UShort
        Get
            Dim rc As UShort = mCharacterisationConfigVersion
            Return rc
        End Get
        Set(ByVal value As UShort)
            mCharacterisationConfigVersion = value
        End Set
    End Property

    Public Property ColdStartTime() As UShort
        Get
            Dim rc As UShort = mColdStartTime
            Return rc
        End Get
        Set(ByVal value As UShort)
            ' The parameter is a UShort, so the largest time that fits is 65535. No unit
            ' conversion is applied on the way in or on the way out.
            mColdStartTime = value
        End Set
    End Property

    Public Property WarmStartTime() As UShort
        Get
            Dim rc As UShort = mWarmStartTime
            Return rc
        End Get
        Set(ByVal value As UShort)
            mWarmStartTime = value
        End Set
    End Property

    Public Property UpdateTime() As Single
        Get
            Dim rc As Single = mUpdateTime
            Return rc
        End Get
        Set(ByVal value As Single)
            ' A Single, so 0.25 is stored exactly because it is a power-of-two fraction. By
            ' contrast, 0.1 is held as the nearest Single, about 0.100000001.
            mUpdateTime = value
        End Set
    End Property

    Public Property TransferredConfigCompleteTime() As UShort
        Get
            Dim rc As UShort = mTransferredConfigCompleteTime
            Return rc
        End Get
        Set(ByVal value As UShort)
            mTransferredConfigCompleteTime = value
        End Set
    End Property

    Public Property DampingLevel() As UShort
        Get
            Dim rc As UShort = mDampingLevel
            Return rc
        End Get
        Set(ByVal value As UShort)
            ' 0 is stored as 0, not replaced by a default. Every field here also starts at 0, so
            ' reading 0 cannot show whether the setter was ever called.
            mDampingLevel = value
        End Set
    End Property

    ''' <summary>
    ''' UShort, so it holds 0 to 65535. The setter takes no wider type, so any value stored here
    ''' must already fit that range.
    ''' </summary>
    Public Property BaudRate() As UShort
        Get
            ' Returned as the stored UShort. Widening it to Integer or Long is always exact, so a
            ' caller that needs a wider type loses nothing.
            Dim rc As UShort = mBaudrate
            Return rc
        End Get
        Set(ByVal value As UShort)
            ' The parameter is UShort, so a caller holding an Integer converts first. 9600
            ' converts unchanged. A number above 65535 cannot become a UShort, and under the
            ' default overflow checks that conversion throws OverflowException before this setter
            ' runs.
            mBaudrate = value
        End Set
    End Property

    Public Property Parity() As UShort
        Get
            Dim rc As UShort = mParity
            Return rc
        End Get
        Set(ByVal value As UShort)
            mParity = value
        End Set
    End Property

    ''' <summary>
    ''' The property name is not the same as the field name. Callers bind to the property name
    ''' exactly as spelled here, so changing it breaks every caller.
    ''' </summary>
    Public Property ModbusMessageTurnaroudDelay() As UShort
        Get
            Dim rc As UShort = mModbusMessageTurnaroundDelay
            Return rc
        End Get
        Set(ByVal value As UShort)
            ' Stores the whole UShort. A delay of 0 is accepted like any other value and is not
            ' replaced by a default.
            mModbusMessageTurnaroundDelay = value
        End Set
    End Property

    ''' <summary>
    ''' Short is signed, so a low limit below zero can be held.
    ''' </summary>
    Public Property TempLowLimit() As Short
        Get
            Dim rc As Short = mTempLowLimit
            Return rc
        End Get
        Set(ByVal value As Short)
            ' A value such as -40 passes through unchanged, because the field and the property are
            ' both Short and no sign or range conversion takes place.
            mTempLowLimit = value
        End Set
    End Property

    Public Property TempHighLimit() As Short
        Get
            Dim rc As Short = mTempHighLimit
            Return rc
        End Get
        Set(ByVal value As Short)
            mTempHighLimit = value
        End Set
    End Property

    Public Property ProcessorVCCLow() As UShort
        Get
            Dim rc As UShort = mProcessorVCCLow
            Return rc
        End Get
        Set(ByVal value As UShort)
            mProcessorVCCLow = value
        End Set
    End Property

    Public Property ProcessorVCCHigh() As UShort
        Get
            Dim rc As UShort = mProcessorVCCHigh
            Return rc
        End Get
        Set(ByVal value As UShort)
            mProcessorVCCHigh = value
        End Set
    End Property

    Public Property ADCRefVoltage() As Single
        Get
            Dim rc As Single = mADCRefVoltage
            Return rc
        End Get
        Set(ByVal value As Single)
            mADCRefVoltage = value
        End Set
    End Property

    Public Property NominalLifeInMonths() As UShort
        Get
            Dim rc As UShort = mNominalLifeInMonths
            Return rc
        End Get
        Set(ByVal value As UShort)
            mNominalLifeInMonths = value
        End Set
    End Property

    Public Property ObscurationFaultLevel() As Single
        Get
            Dim rc As Single = mObscurationFaultLevel
            Return rc
        End Get
        Set(ByVal value As Single)
            mObscurationFaultLevel = value
        End Set
    End Property

    Public Property ZeroFaultLevel() As Single
        Get
            Dim rc As Single = mZeroFaultLevel
            Return rc
        End Get
        Set(ByVal value As Single)
            mZeroFaultLevel = value
        End Set
    End Property

    Public Property SpanFaultLevel() As Single
        Get
            Dim rc As Single = mSpanFaultLevel
            Return rc
        End Get
        Set(ByVal value As Single)
            mSpanFaultLevel = value
        End Set
    End Property

    Public Property ZeroDisabled() As UShort
        Get
            Dim rc As UShort = mZeroDisabled
            Return rc
        End Get
        Set(ByVal value As UShort)
            ' The setter keeps the exact value given, so 2 and 1 can still be told apart when read
            ' back.
            mZeroDisabled = value
        End Set
    End Property

    Public Property IdentifyingName() As String
        Get
            Dim rc As String = mIdentifyingName
            Return rc
        End Get
        Set(ByVal value As String)
            mIdentifyingName = value
        End Set
    End Property

    Public Property IdentifyingUnits() As String
        Get
            Dim rc As String = mIdentifyingUnits
            Return rc
        End Get
        Set(ByVal value As String)
            mIdentifyingUnits = value
        End Set
    End Property

    Public Property Range() As Single
        Get
            Dim rc As Single = mRange
            Return rc
        End Get
        Set(ByVal value As Single)
            ' Setting Range does not rescale any stored level, limit or linearisation point.
            mRange = value
        End Set
    End Property

    Public Property IdentifyingVersion() As UShort
        Get
            Dim rc As UShort = mIdentifyingVersion
            Return rc
        End Get
        Set(ByVal value As UShort)
            mIdentifyingVersion = value
        End Set
    End Property

    Public Property IdealGain() As Single
        Get
            Dim rc As Single = mIdealGain
            Return rc
        End Get
        Set(ByVal value As Single)
            mIdealGain = value
        End Set
    End Property

    Public Property ProdCalLowerLimit() As Single
        Get
            Dim rc As Single = mProdCalLowerLimit
            Return rc
        End Get
        Set(ByVal value As Single)
            ' Setting the lower limit never moves the upper one. A caller that needs the pair
            ' consistent sets both limits itself.
            mProdCalLowerLimit = value
        End Set
    End Property


    Public Property ProdCalUpperLimit() As Single
        Get
            Dim rc As Single = mProdCalUpperLimit
            Return rc
        End Get
        Set(ByVal value As Single)
            mProdCalUpperLimit = value
        End Set
    End Property


    Public Property FieldCalLowerLimit() As Single
        Get
            Dim rc As Single = mFieldCalLowerLimit
            Return rc
        End Get
        Set(ByVal value As Single)
            mFieldCalLowerLimit = value
        End Set
    End Property

    Public Property FieldCalUpperLimit() As Single
        Get
            Dim rc As Single = mFieldCalUpperLimit
            Return rc
        End Get
        Set(ByVal value As Single)
            mFieldCalUpperLimit = value
        End Set
    End Property

    Public Property ZeroShiftFraction() As Single
        Get
            Dim rc As Single = mZeroShiftFraction
            Return rc
        End Get
        Set(ByVal value As Single)
            mZeroShiftFraction = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this count does not resize or clear anything. The indexers serve points 1 to 20
    ''' whatever it holds, and a value above 20 gains no extra slots.
    ''' </summary>
    Public Property NoLinearizationPoints() As UShort
        Get
            Dim rc As UShort = mNoLinearizationPoints
            Return rc
        End Get
        Set(ByVal value As UShort)
            ' A count of 0 still leaves all twenty pairs readable. A caller that wants only the
            ' counted points stops its own loop at this value, for instance reading lin(1) to
            ' lin(5) when the count is 5.
            mNoLinearizationPoints = value
        End Set
    End Property

    ''' <summary>
    ''' Default indexer, so an instance can be read as lin(n) and returns ApparentGasPoint n. Point
    ''' numbers are one-based, 1 to 20. Any other idx, including 0 and negatives, returns 0.0 with
    ''' no exception, and that cannot be told apart from a stored zero. NoLinearizationPoints is not
    ''' consulted, so a point past that count still returns whatever is stored there, which is 0.0
    ''' unless it was set.
    ''' </summary>
    Default Public ReadOnly Property ApparentGasPoint(ByVal idx As Integer) As Single
        Get
            ' Being the default property, lin(4) and lin.ApparentGasPoint(4) mean the same. idx is
            ' an Integer, so a loop bound taken from the UShort count widens without loss. With a
            ' count of 3, looping from 1 to NoLinearizationPoints reads lin(1), lin(2) and lin(3),
            ' and slot 4 is never asked for even if it holds a value.
            Dim rc As Single = 0.0
            ' Each If is tested in turn with no Else. Only one can equal idx, so the result is the
            ' same as a Select Case. Adding a 21st point needs a field, a numbered property and a
            ' branch here, and the same again in ActualGasPoint.
            If idx = 1 Then
                ' Reads through the ApparentGasPoint1 property rather than the field, so any
                ' change made to that getter also changes what lin(1) returns.
                rc = ApparentGasPoint1
            End If
            If idx = 2 Then
                rc = ApparentGasPoint2
            End If
            If idx = 3 Then
                rc = ApparentGasPoint3
            End If
            If idx = 4 Then
                rc = ApparentGasPoint4
            End If
            If idx = 5 Then
                rc = ApparentGasPoint5
            End If
            If idx = 6 Then
                rc = ApparentGasPoint6
            End If
            If idx = 7 Then
                rc = ApparentGasPoint7
            End If
            If idx = 8 Then
                rc = ApparentGasPoint8
            End If
            If idx = 9 Then
                rc = ApparentGasPoint9
            End If
            If idx = 10 Then
                rc = ApparentGasPoint10
            End If
            If idx = 11 Then
                rc = ApparentGasPoint11
            End If
            If idx = 12 Then
                rc = ApparentGasPoint12
            End If
            If idx = 13 Then
                rc = ApparentGasPoint13
            End If
            If idx = 14 Then
                rc = ApparentGasPoint14
            End If
            If idx = 15 Then
                rc = ApparentGasPoint15
            End If
            If idx = 16 Then
                rc = ApparentGasPoint16
            End If
            If idx = 17 Then
                rc = ApparentGasPoint17
            End If
            If idx = 18 Then
                rc = ApparentGasPoint18
            End If
            If idx = 19 Then
                rc = ApparentGasPoint19
            End If
            If idx = 20 Then
                ' Point 20 is the highest slot reached. The numbered properties also end at
                ' ApparentGasPoint20, so the branches and the properties cover the same twenty
                ' points.
                rc = ApparentGasPoint20
            End If

            ' Still 0.0 here when idx matched none of the twenty branches.
            Return rc
        End Get
    End Property

    ''' <summary>
    ''' Read-only companion to the default indexer, with the same one-based 1 to 20 rule and 0.0 for
    ''' any other idx. For idx 4 it returns ActualGasPoint4, while lin(4) returns ApparentGasPoint4,
    ''' so the two are read as a pair by the same number.
    ''' </summary>
    Public ReadOnly Property ActualGasPoint(ByVal idx As Integer) As Single
        Get
            ' A missing point and a stored zero both yield 0.0. Reading idx 25 through both
            ' lookups therefore gives the pair 0.0 and 0.0, which looks like a real point at the
            ' origin. A caller can tell them apart only by checking idx against 1 to 20 itself.
            Dim rc As Single = 0.0
            If idx = 1 Then
                ' Reads through ActualGasPoint1, so each point has one getter shared by this
                ' lookup and by direct reads.
                rc = ActualGasPoint1
            End If
            If idx = 2 Then
                rc = ActualGasPoint2
            End If
            If idx = 3 Then
                rc = ActualGasPoint3
            End If
            If idx = 4 Then
                rc = ActualGasPoint4
            End If
            If idx = 5 Then
                rc = ActualGasPoint5
            End If
            If idx = 6 Then
                rc = ActualGasPoint6
            End If
            If idx = 7 Then
                rc = ActualGasPoint7
            End If
            If idx = 8 Then
                rc = ActualGasPoint8
            End If
            If idx = 9 Then
                rc = ActualGasPoint9
            End If
            If idx = 10 Then
                rc = ActualGasPoint10
            End If
            If idx = 11 Then
                rc = ActualGasPoint11
            End If
            If idx = 12 Then
                rc = ActualGasPoint12
            End If
            If idx = 13 Then
                rc = ActualGasPoint13
            End If
            If idx = 14 Then
                rc = ActualGasPoint14
            End If
            If idx = 15 Then
                rc = ActualGasPoint15
            End If
            If idx = 16 Then
                rc = ActualGasPoint16
            End If
            If idx = 17 Then
                rc = ActualGasPoint17
            End If
            If idx = 18 Then
                rc = ActualGasPoint18
            End If
            If idx = 19 Then
                rc = ActualGasPoint19
            End If
            If idx = 20 Then
                ' The tests run from 1 to 20, but at most one of them matches any idx, so
                ' reordering these Ifs would not change the result. If two tests ever used the
                ' same number, the later one would win, since each assignment overwrites rc.
                rc = ActualGasPoint20
            End If

            Return rc
        End Get
    End Property

    ''' <summary>
    ''' The indexed lookups are read-only, so linearisation points can only be written through these
    ''' numbered properties.
    ''' </summary>
    Public Property ApparentGasPoint1() As Single
        Get
            Dim rc As Single = mApparentGasPoint1
            Return rc
        End Get
        Set(ByVal value As Single)
            ' Writing ApparentGasPoint1 leaves ActualGasPoint1 alone. A caller filling point 1
            ' sets both, and as far as this class is concerned the order of the two writes does
            ' not matter.
            mApparentGasPoint1 = value
        End Set
    End Property


    Public Property ActualGasPoint1() As Single
        Get
            Dim rc As Single = mActualGasPoint1
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint1 = value
        End Set
    End Property


    Public Property ApparentGasPoint2() As Single
        Get
            Dim rc As Single = mApparentGasPoint2
            Return rc
        End Get
        Set(ByVal value As Single)
            mApparentGasPoint2 = value
        End Set
    End Property


    Public Property ActualGasPoint2() As Single
        Get
            Dim rc As Single = mActualGasPoint2
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint2 = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing sorts the points, so ApparentGasPoint3 may be lower than ApparentGasPoint2. Both
    ''' lookups return each value under the number it was stored at.
    ''' </summary>
    Public Property ApparentGasPoint3() As Single
        Get
            Dim rc As Single = mApparentGasPoint3
            Return rc
        End Get
        Set(ByVal value As Single)
            mApparentGasPoint3 = value
        End Set
    End Property

    Public Property ActualGasPoint3() As Single
        Get
            Dim rc As Single = mActualGasPoint3
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint3 = value
        End Set
    End Property

    ''' <summary>
    ''' After ApparentGasPoint4 = 12.5 and ActualGasPoint4 = 10.0, lin(4) returns 12.5 and
    ''' ActualGasPoint(4) returns 10.0. On a new instance, lin(5) and ActualGasPoint(5) still return
    ''' 0.0.
    ''' </summary>
    Public Property ApparentGasPoint4() As Single
        Get
            Dim rc As Single = mApparentGasPoint4
            Return rc
        End Get
        Set(ByVal value As Single)
            mApparentGasPoint4 = value
        End Set
    End Property


    Public Property ActualGasPoint4() As Single
        Get
            Dim rc As Single = mActualGasPoint4
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint4 = value
        End Set
    End Property

    Public Property ApparentGasPoint5() As Single
        Get
            Dim rc As Single = mApparentGasPoint5
            Return rc
        End Get
        Set(ByVal value As Single)
            mApparentGasPoint5 = value
        End Set
    End Property


    Public Property ActualGasPoint5() As Single
        Get
            Dim rc As Single = mActualGasPoint5
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint5 = value
        End Set
    End Property


    Public Property ApparentGasPoint6() As Single
        Get
            Dim rc As Single = mApparentGasPoint6
            Return rc
        End Get
        Set(ByVal value As Single)
            mApparentGasPoint6 = value
        End Set
    End Property


    Public Property ActualGasPoint6() As Single
        Get
            Dim rc As Single = mActualGasPoint6
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint6 = value
        End Set
    End Property

    Public Property ApparentGasPoint7() As Single
        Get
            Dim rc As Single = mApparentGasPoint7
            Return rc
        End Get
        Set(ByVal value As Single)
            mApparentGasPoint7 = value
        End Set
    End Property


    Public Property ActualGasPoint7() As Single
        Get
            Dim rc As Single = mActualGasPoint7
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint7 = value
        End Set
    End Property

    Public Property ApparentGasPoint8() As Single
        Get
            Dim rc As Single = mApparentGasPoint8
            Return rc
        End Get
        Set(ByVal value As Single)
            mApparentGasPoint8 = value
        End Set
    End Property


    Public Property ActualGasPoint8() As Single
        Get
            Dim rc As Single = mActualGasPoint8
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint8 = value
        End Set
    End Property


    Public Property ApparentGasPoint9() As Single
        Get
            Dim rc As Single = mApparentGasPoint9
            Return rc
        End Get
        Set(ByVal value As Single)
            mApparentGasPoint9 = value
        End Set
    End Property


    Public Property ActualGasPoint9() As Single
        Get
            Dim rc As Single = mActualGasPoint9
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint9 = value
        End Set
    End Property


    Public Property ApparentGasPoint10() As Single
        Get
            Dim rc As Single = mApparentGasPoint10
            Return rc
        End Get
        Set(ByVal value As Single)
            mApparentGasPoint10 = value
        End Set
    End Property


    Public Property ActualGasPoint10() As Single
        Get
            Dim rc As Single = mActualGasPoint10
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint10 = value
        End Set
    End Property

    Public Property ApparentGasPoint11() As Single
        Get
            Dim rc As Single = mApparentGasPoint11
            Return rc
        End Get
        Set(ByVal value As Single)
            mApparentGasPoint11 = value
        End Set
    End Property


    Public Property ActualGasPoint11() As Single
        Get
            Dim rc As Single = mActualGasPoint11
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint11 = value
        End Set
    End Property

    Public Property ApparentGasPoint12() As Single
        Get
            Dim rc As Single = mApparentGasPoint12
            Return rc
        End Get
        Set(ByVal value As Single)
            mApparentGasPoint12 = value
        End Set
    End Property


    Public Property ActualGasPoint12() As Single
        Get
            Dim rc As Single = mActualGasPoint12
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint12 = value
        End Set
    End Property


    Public Property ApparentGasPoint13() As Single
        Get
            Dim rc As Single = mApparentGasPoint13
            Return rc
        End Get
        Set(ByVal value As Single)
            mApparentGasPoint13 = value
        End Set
    End Property


    Public Property ActualGasPoint13() As Single
        Get
            Dim rc As Single = mActualGasPoint13
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint13 = value
        End Set
    End Property


    Public Property ApparentGasPoint14() As Single
        Get
            Dim rc As Single = mApparentGasPoint14
            Return rc
        End Get
        Set(ByVal value As Single)
            mApparentGasPoint14 = value
        End Set
    End Property


    Public Property ActualGasPoint14() As Single
        Get
            Dim rc As Single = mActualGasPoint14
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint14 = value
        End Set
    End Property

    Public Property ApparentGasPoint15() As Single
        Get
            Dim rc As Single = mApparentGasPoint15
            Return rc
        End Get
        Set(ByVal value As Single)
            mApparentGasPoint15 = value
        End Set
    End Property


    Public Property ActualGasPoint15() As Single
        Get
            Dim rc As Single = mActualGasPoint15
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint15 = value
        End Set
    End Property


    Public Property ApparentGasPoint16() As Single
        Get
            Dim rc As Single = mApparentGasPoint16
            Return rc
        End Get
        Set(ByVal value As Single)
            mApparentGasPoint16 = value
        End Set
    End Property


    Public Property ActualGasPoint16() As Single
        Get
            Dim rc As Single = mActualGasPoint16
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint16 = value
        End Set
    End Property

    Public Property ApparentGasPoint17() As Single
        Get
            Dim rc As Single = mApparentGasPoint17
            Return rc
        End Get
        Set(ByVal value As Single)
            mApparentGasPoint17 = value
        End Set
    End Property


    Public Property ActualGasPoint17() As Single
        Get
            Dim rc As Single = mActualGasPoint17
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint17 = value
        End Set
    End Property


    Public Property ApparentGasPoint18() As Single
        Get
            Dim rc As Single = mApparentGasPoint18
            Return rc
        End Get
        Set(ByVal value As Single)
            mApparentGasPoint18 = value
        End Set
    End Property


    Public Property ActualGasPoint18() As Single
        Get
            Dim rc As Single = mActualGasPoint18
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint18 = value
        End Set
    End Property


    Public Property ApparentGasPoint19() As Single
        Get
            Dim rc As Single = mApparentGasPoint19
            Return rc
        End Get
        Set(ByVal value As Single)
            mApparentGasPoint19 = value
        End Set
    End Property


    Public Property ActualGasPoint19() As Single
        Get
            Dim rc As Single = mActualGasPoint19
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint19 = value
        End Set
    End Property


    Public Property ApparentGasPoint20() As Single
        Get
            Dim rc As Single = mApparentGasPoint20
            Return rc
        End Get
        Set(ByVal value As Single)
            mApparentGasPoint20 = value
        End Set
    End Property


    Public Property ActualGasPoint20() As Single
        Get
            Dim rc As Single = mActualGasPoint20
            Return rc
        End Get
        Set(ByVal value As Single)
            mActualGasPoint20 = value
        End Set
    End Property

    Public Property TableIssue() As UShort
        Get
            Dim rc As UShort = mTableIssue
            Return rc
        End Get
        Set(ByVal value As UShort)
            ' Changing it leaves every point and all three counts unchanged.
            mTableIssue = value
        End Set
    End Property

    ''' <summary>
    ''' The count is stored as given. TemperaturePoint serves 1 to 10 whatever it holds.
    ''' </summary>
    Public Property NoTemperaturePoints() As UShort
        Get
            Dim rc As UShort = mNoTemperaturePoints
            Return rc
        End Get
        Set(ByVal value As UShort)
            ' A count of 12 is stored, but TemperaturePoint(11) and TemperaturePoint(12) still
            ' return 0.0, because only ten slots exist.
            mNoTemperaturePoints = value
        End Set
    End Property

    ''' <summary>
    ''' One-based over 1 to 10, and any other idx gives 0.0. The stored points are Short but this
    ''' returns Single, so a stored -20 is read back as -20.0. Only whole-number temperatures can be
    ''' held. NoTemperaturePoints is not checked.
    ''' </summary>
    Public ReadOnly Property TemperaturePoint(ByVal idx As Integer) As Single
        Get
            ' rc is Single while each branch reads a Short. The widening is exact because Single
            ' holds every whole number in the Short range exactly, so 32767 reads back as 32767.0
            ' and -32768 as -32768.0.
            Dim rc As Single = 0.0
            If idx = 1 Then
                rc = TemperaturePoint1
            End If
            If idx = 2 Then
                rc = TemperaturePoint2
            End If
            If idx = 3 Then
                rc = TemperaturePoint3
            End If
            If idx = 4 Then
                rc = TemperaturePoint4
            End If
            If idx = 5 Then
                rc = TemperaturePoint5
            End If
            If idx = 6 Then
                rc = TemperaturePoint6
            End If
            If idx = 7 Then
                rc = TemperaturePoint7
            End If
            If idx = 8 Then
                rc = TemperaturePoint8
            End If
            If idx = 9 Then
                rc = TemperaturePoint9
            End If
            If idx = 10 Then
                ' idx 10 is the last slot. TemperaturePoint(11) matches nothing and returns 0.0,
                ' which is also what a genuine reading of 0 gives.
                rc = TemperaturePoint10
            End If
            Return rc
        End Get
    End Property

    ''' <summary>
    ''' Held as Short, and read through TemperaturePoint as Single.
    ''' </summary>
    Public Property TemperaturePoint1() As Short
        Get
            Dim rc As Short = mTemperaturePoint1
            Return rc
        End Get
        Set(ByVal value As Short)
            ' Takes a Short, so a caller with a Single such as 21.7 converts first, and CShort
            ' gives 22. CShort rounds halves to the even neighbour, so 22.5 becomes 22 and 23.5
            ' becomes 24.
            mTemperaturePoint1 = value
        End Set
    End Property

    Public Property TemperaturePoint2() As Short
        Get
            Dim rc As Short = mTemperaturePoint2
            Return rc
        End Get
        Set(ByVal value As Short)
            ' The points are not sorted or checked for duplicates, so TemperaturePoint2 may equal
            ' TemperaturePoint1 or fall below it.
            mTemperaturePoint2 = value
        End Set
    End Property

    Public Property TemperaturePoint3() As Short
        Get
            Dim rc As Short = mTemperaturePoint3
            Return rc
        End Get
        Set(ByVal value As Short)
            mTemperaturePoint3 = value
        End Set
    End Property

    Public Property TemperaturePoint4() As Short
        Get
            Dim rc As Short = mTemperaturePoint4
            Return rc
        End Get
        Set(ByVal value As Short)
            mTemperaturePoint4 = value
        End Set
    End Property

    Public Property TemperaturePoint5() As Short
        Get
            Dim rc As Short = mTemperaturePoint5
            Return rc
        End Get
        Set(ByVal value As Short)
            mTemperaturePoint5 = value
        End Set
    End Property

    Public Property TemperaturePoint6() As Short
        Get
            Dim rc As Short = mTemperaturePoint6
            Return rc
        End Get
        Set(ByVal value As Short)
            mTemperaturePoint6 = value
        End Set
    End Property

    Public Property TemperaturePoint7() As Short
        Get
            Dim rc As Short = mTemperaturePoint7
            Return rc
        End Get
        Set(ByVal value As Short)
            mTemperaturePoint7 = value
        End Set
    End Property

    Public Property TemperaturePoint8() As Short
        Get
            Dim rc As Short = mTemperaturePoint8
            Return rc
        End Get
        Set(ByVal value As Short)
            mTemperaturePoint8 = value
        End Set
    End Property

    Public Property TemperaturePoint9() As Short
        Get
            Dim rc As Short = mTemperaturePoint9
            Return rc
        End Get
        Set(ByVal value As Short)
            mTemperaturePoint9 = value
        End Set
    End Property

    Public Property TemperaturePoint10() As Short
        Get
            Dim rc As Short = mTemperaturePoint10
            Return rc
        End Get
        Set(ByVal value As Short)
            ' Writing slot 10 does not change NoTemperaturePoints. A caller that fills ten slots
            ' sets the count to 10 itself if its reader relies on the count.
            mTemperaturePoint10 = value
        End Set
    End Property

    ''' <summary>
    ''' The count is stored as given. ConcentrationPoint serves concentrations 1 to 5 whatever it
    ''' holds.
    ''' </summary>
    Public Property NoGasConcentrations() As UShort
        Get
            Dim rc As UShort = mNoGasConcentrations
            Return rc
        End Get
        Set(ByVal value As UShort)
            ' A count above 5 adds no slots. ConcentrationPoint(6, 1) still returns 0.0 whatever
            ' this holds.
            mNoGasConcentrations = value
        End Set
    End Property


    ''' <summary>
    ''' The concentration index comes first and the temperature index second, so
    ''' ConcentrationPoint(3, 7) returns Concentration3Temperature7. idxConc must be 1 to 5 and
    ''' idxTemp 1 to 10. If either is outside its range the result is 0.0, with no exception.
    ''' Neither NoGasConcentrations nor NoTemperaturePoints limits the lookup.
    ''' </summary>
    Public ReadOnly Property ConcentrationPoint(ByVal idxConc As Integer, ByVal idxTemp As Integer) As Single
        Get
            Dim rc As Single = 0.0

            ' The outer test picks the concentration row and the inner tests pick the temperature
            ' column. An idxConc outside 1 to 5 skips every block, so idxTemp is never looked at.
            If idxConc = 1 Then ' 1 based index
                If idxTemp = 1 Then '1 based index
                    ' Reads the cell through its property. Argument order matters:
                    ' ConcentrationPoint(3, 4) and ConcentrationPoint(4, 3) return different
                    ' cells. ConcentrationPoint(7, 3) returns 0.0, because 7 is not a
                    ' concentration number.
                    rc = Concentration1Temperature1
                End If
                If idxTemp = 2 Then
                    rc = Concentration1Temperature2
                End If
                If idxTemp = 3 Then
                    rc = Concentration1Temperature3
                End If
                If idxTemp = 4 Then
                    rc = Concentration1Temperature4
                End If
                If idxTemp = 5 Then
                    rc = Concentration1Temperature5
                End If
                If idxTemp = 6 Then
                    rc = Concentration1Temperature6
                End If
                If idxTemp = 7 Then
                    rc = Concentration1Temperature7
                End If
                If idxTemp = 8 Then
                    rc = Concentration1Temperature8
                End If
                If idxTemp = 9 Then
                    rc = Concentration1Temperature9
                End If
                If idxTemp = 10 Then
                    rc = Concentration1Temperature10
                End If
            End If
            ' A separate If rather than an ElseIf. After block 1 has matched, the later blocks are
            ' still tested but cannot match the same idxConc.
            If idxConc = 2 Then ' 1 based index
                If idxTemp = 1 Then '1 based index
                    rc = Concentration2Temperature1
                End If
                If idxTemp = 2 Then
                    rc = Concentration2Temperature2
                End If
                If idxTemp = 3 Then
                    rc = Concentration2Temperature3
                End If
                If idxTemp = 4 Then
                    rc = Concentration2Temperature4
                End If
                If idxTemp = 5 Then
                    rc = Concentration2Temperature5
                End If
                If idxTemp = 6 Then
                    rc = Concentration2Temperature6
                End If
                If idxTemp = 7 Then
                    rc = Concentration2Temperature7
                End If
                If idxTemp = 8 Then
                    rc = Concentration2Temperature8
                End If
                If idxTemp = 9 Then
                    rc = Concentration2Temperature9
                End If
                If idxTemp = 10 Then
                    rc = Concentration2Temperature10
                End If
            End If
            If idxConc = 3 Then ' 1 based index
                If idxTemp = 1 Then '1 based index
                    rc = Concentration3Temperature1
                End If
                If idxTemp = 2 Then
                    rc = Concentration3Temperature2
                End If
                If idxTemp = 3 Then
                    rc = Concentration3Temperature3
                End If
                If idxTemp = 4 Then
                    rc = Concentration3Temperature4
                End If
                If idxTemp = 5 Then
                    rc = Concentration3Temperature5
                End If
                If idxTemp = 6 Then
                    rc = Concentration3Temperature6
                End If
                If idxTemp = 7 Then
                    rc = Concentration3Temperature7
                End If
                If idxTemp = 8 Then
                    rc = Concentration3Temperature8
                End If
                If idxTemp = 9 Then
                    rc = Concentration3Temperature9
                End If
                If idxTemp = 10 Then
                    rc = Concentration3Temperature10
                End If
            End If
            If idxConc = 4 Then ' 1 based index
                If idxTemp = 1 Then '1 based index
                    rc = Concentration4Temperature1
                End If
                If idxTemp = 2 Then
                    rc = Concentration4Temperature2
                End If
                If idxTemp = 3 Then
                    rc = Concentration4Temperature3
                End If
                If idxTemp = 4 Then
                    rc = Concentration4Temperature4
                End If
                If idxTemp = 5 Then
                    rc = Concentration4Temperature5
                End If
                If idxTemp = 6 Then
                    rc = Concentration4Temperature6
                End If
                If idxTemp = 7 Then
                    rc = Concentration4Temperature7
                End If
                If idxTemp = 8 Then
                    rc = Concentration4Temperature8
                End If
                If idxTemp = 9 Then
                    rc = Concentration4Temperature9
                End If
                If idxTemp = 10 Then
                    rc = Concentration4Temperature10
                End If
            End If
            ' Extending the grid to a sixth concentration would take another block like this one,
            ' with ten inner tests, plus ten fields and ten properties. Nothing else in the class
            ' sizes the grid.
            If idxConc = 5 Then ' 1 based index
                If idxTemp = 1 Then '1 based index
                    rc = Concentration5Temperature1
                End If
                If idxTemp = 2 Then
                    rc = Concentration5Temperature2
                End If
                If idxTemp = 3 Then
                    rc = Concentration5Temperature3
                End If
                If idxTemp = 4 Then
                    rc = Concentration5Temperature4
                End If
                If idxTemp = 5 Then
                    rc = Concentration5Temperature5
                End If
                If idxTemp = 6 Then
                    rc = Concentration5Temperature6
                End If
                If idxTemp = 7 Then
                    rc = Concentration5Temperature7
                End If
                If idxTemp = 8 Then
                    rc = Concentration5Temperature8
                End If
                If idxTemp = 9 Then
                    rc = Concentration5Temperature9
                End If
                If idxTemp = 10 Then
                    ' The corner cell, with the largest indices accepted. ConcentrationPoint(5,
                    ' 11) enters this block but matches no temperature, so the result stays 0.0.
                    rc = Concentration5Temperature10
                End If
            End If
            ' Still 0.0 when either index matched nothing.
            Return rc
        End Get
    End Property

    ''' <summary>
    ''' ConcentrationPoint is read-only, so a grid cell can only be changed through its own numbered
    ''' property.
    ''' </summary>
    Public Property Concentration1Temperature1() As Single
        Get
            Dim rc As Single = mConcentration1Temperature1
            Return rc
        End Get
        Set(ByVal value As Single)
            ' Changing one cell leaves every other cell and all three counts as they were.
            mConcentration1Temperature1 = value
        End Set
    End Property


    ''' <summary>
    ''' The property names give the concentration first, matching the argument order of
    ''' ConcentrationPoint. Concentration2Temperature1 is what ConcentrationPoint(2, 1) returns.
    ''' </summary>
    Public Property Concentration2Temperature1() As Single
        Get
            Dim rc As Single = mConcentration2Temperature1
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration2Temperature1 = value
        End Set
    End Property


    Public Property Concentration3Temperature1() As Single
        Get
            Dim rc As Single = mConcentration3Temperature1
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration3Temperature1 = value
        End Set
    End Property


    Public Property Concentration4Temperature1() As Single
        Get
            Dim rc As Single = mConcentration4Temperature1
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration4Temperature1 = value
        End Set
    End Property


    Public Property Concentration5Temperature1() As Single
        Get
            Dim rc As Single = mConcentration5Temperature1
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration5Temperature1 = value
        End Set
    End Property

    ''' <summary>
    ''' ConcentrationPoint(c, 2) and TemperaturePoint(2) share an index number. No member here reads
    ''' them together or checks that a temperature is set for a filled cell.
    ''' </summary>
    Public Property Concentration1Temperature2() As Single
        Get
            Dim rc As Single = mConcentration1Temperature2
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration1Temperature2 = value
        End Set
    End Property


    Public Property Concentration2Temperature2() As Single
        Get
            Dim rc As Single = mConcentration2Temperature2
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration2Temperature2 = value
        End Set
    End Property


    Public Property Concentration3Temperature2() As Single
        Get
            Dim rc As Single = mConcentration3Temperature2
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration3Temperature2 = value
        End Set
    End Property


    Public Property Concentration4Temperature2() As Single
        Get
            Dim rc As Single = mConcentration4Temperature2
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration4Temperature2 = value
        End Set
    End Property


    Public Property Concentration5Temperature2() As Single
        Get
            Dim rc As Single = mConcentration5Temperature2
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration5Temperature2 = value
        End Set
    End Property


    Public Property Concentration1Temperature3() As Single
        Get
            Dim rc As Single = mConcentration1Temperature3
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration1Temperature3 = value
        End Set
    End Property


    Public Property Concentration2Temperature3() As Single
        Get
            Dim rc As Single = mConcentration2Temperature3
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration2Temperature3 = value
        End Set
    End Property


    Public Property Concentration3Temperature3() As Single
        Get
            Dim rc As Single = mConcentration3Temperature3
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration3Temperature3 = value
        End Set
    End Property


    Public Property Concentration4Temperature3() As Single
        Get
            Dim rc As Single = mConcentration4Temperature3
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration4Temperature3 = value
        End Set
    End Property


    Public Property Concentration5Temperature3() As Single
        Get
            Dim rc As Single = mConcentration5Temperature3
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration5Temperature3 = value
        End Set
    End Property

    Public Property Concentration1Temperature4() As Single
        Get
            Dim rc As Single = mConcentration1Temperature4
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration1Temperature4 = value
        End Set
    End Property


    Public Property Concentration2Temperature4() As Single
        Get
            Dim rc As Single = mConcentration2Temperature4
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration2Temperature4 = value
        End Set
    End Property


    Public Property Concentration3Temperature4() As Single
        Get
            Dim rc As Single = mConcentration3Temperature4
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration3Temperature4 = value
        End Set
    End Property


    Public Property Concentration4Temperature4() As Single
        Get
            Dim rc As Single = mConcentration4Temperature4
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration4Temperature4 = value
        End Set
    End Property


    Public Property Concentration5Temperature4() As Single
        Get
            Dim rc As Single = mConcentration5Temperature4
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration5Temperature4 = value
        End Set
    End Property

    Public Property Concentration1Temperature5() As Single
        Get
            Dim rc As Single = mConcentration1Temperature5
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration1Temperature5 = value
        End Set
    End Property


    Public Property Concentration2Temperature5() As Single
        Get
            Dim rc As Single = mConcentration2Temperature5
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration2Temperature5 = value
        End Set
    End Property


    Public Property Concentration3Temperature5() As Single
        Get
            Dim rc As Single = mConcentration3Temperature5
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration3Temperature5 = value
        End Set
    End Property


    Public Property Concentration4Temperature5() As Single
        Get
            Dim rc As Single = mConcentration4Temperature5
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration4Temperature5 = value
        End Set
    End Property


    Public Property Concentration5Temperature5() As Single
        Get
            Dim rc As Single = mConcentration5Temperature5
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration5Temperature5 = value
        End Set
    End Property

    Public Property Concentration1Temperature6() As Single
        Get
            Dim rc As Single = mConcentration1Temperature6
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration1Temperature6 = value
        End Set
    End Property


    Public Property Concentration2Temperature6() As Single
        Get
            Dim rc As Single = mConcentration2Temperature6
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration2Temperature6 = value
        End Set
    End Property


    Public Property Concentration3Temperature6() As Single
        Get
            Dim rc As Single = mConcentration3Temperature6
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration3Temperature6 = value
        End Set
    End Property


    Public Property Concentration4Temperature6() As Single
        Get
            Dim rc As Single = mConcentration4Temperature6
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration4Temperature6 = value
        End Set
    End Property


    Public Property Concentration5Temperature6() As Single
        Get
            Dim rc As Single = mConcentration5Temperature6
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration5Temperature6 = value
        End Set
    End Property

    Public Property Concentration1Temperature7() As Single
        Get
            Dim rc As Single = mConcentration1Temperature7
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration1Temperature7 = value
        End Set
    End Property


    Public Property Concentration2Temperature7() As Single
        Get
            Dim rc As Single = mConcentration2Temperature7
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration2Temperature7 = value
        End Set
    End Property


    Public Property Concentration3Temperature7() As Single
        Get
            Dim rc As Single = mConcentration3Temperature7
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration3Temperature7 = value
        End Set
    End Property


    Public Property Concentration4Temperature7() As Single
        Get
            Dim rc As Single = mConcentration4Temperature7
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration4Temperature7 = value
        End Set
    End Property


    Public Property Concentration5Temperature7() As Single
        Get
            Dim rc As Single = mConcentration5Temperature7
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration5Temperature7 = value
        End Set
    End Property


    Public Property Concentration1Temperature8() As Single
        Get
            Dim rc As Single = mConcentration1Temperature8
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration1Temperature8 = value
        End Set
    End Property


    Public Property Concentration2Temperature8() As Single
        Get
            Dim rc As Single = mConcentration2Temperature8
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration2Temperature8 = value
        End Set
    End Property


    Public Property Concentration3Temperature8() As Single
        Get
            Dim rc As Single = mConcentration3Temperature8
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration3Temperature8 = value
        End Set
    End Property


    Public Property Concentration4Temperature8() As Single
        Get
            Dim rc As Single = mConcentration4Temperature8
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration4Temperature8 = value
        End Set
    End Property


    Public Property Concentration5Temperature8() As Single
        Get
            Dim rc As Single = mConcentration5Temperature8
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration5Temperature8 = value
        End Set
    End Property

    Public Property Concentration1Temperature9() As Single
        Get
            Dim rc As Single = mConcentration1Temperature9
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration1Temperature9 = value
        End Set
    End Property


    Public Property Concentration2Temperature9() As Single
        Get
            Dim rc As Single = mConcentration2Temperature9
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration2Temperature9 = value
        End Set
    End Property


    Public Property Concentration3Temperature9() As Single
        Get
            Dim rc As Single = mConcentration3Temperature9
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration3Temperature9 = value
        End Set
    End Property


    Public Property Concentration4Temperature9() As Single
        Get
            Dim rc As Single = mConcentration4Temperature9
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration4Temperature9 = value
        End Set
    End Property


    Public Property Concentration5Temperature9() As Single
        Get
            Dim rc As Single = mConcentration5Temperature9
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration5Temperature9 = value
        End Set
    End Property

    ''' <summary>
    ''' The first cell of the temperature 10 block. A temperature index above 10 reaches no cell in
    ''' any concentration block.
    ''' </summary>
    Public Property Concentration1Temperature10() As Single
        Get
            Dim rc As Single = mConcentration1Temperature10
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration1Temperature10 = value
        End Set
    End Property


    Public Property Concentration2Temperature10() As Single
        Get
            Dim rc As Single = mConcentration2Temperature10
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration2Temperature10 = value
        End Set
    End Property


    Public Property Concentration3Temperature10() As Single
        Get
            Dim rc As Single = mConcentration3Temperature10
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration3Temperature10 = value
        End Set
    End Property


    Public Property Concentration4Temperature10() As Single
        Get
            Dim rc As Single = mConcentration4Temperature10
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration4Temperature10 = value
        End Set
    End Property


    Public Property Concentration5Temperature10() As Single
        Get
            Dim rc As Single = mConcentration5Temperature10
            Return rc
        End Get
        Set(ByVal value As Single)
            mConcentration5Temperature10 = value
        End Set
    End Property

    ''' <summary>
    ''' Backed by mUseIdealGasLaw. Any Int32 is accepted; the setter does not restrict it to particular
    ''' values.
    ''' </summary>
    Public Property UseIdealGasLaw() As Int32
        Get
            Dim rc As Int32 = mUseIdealGasLaw
            Return rc
        End Get
        Set(ByVal value As Int32)
            ' A negative value such as -1 is stored like any other Int32. There is no conversion
            ' to 0 or 1.
            mUseIdealGasLaw = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given. Nothing in this class computes it or checks it against the other values.
    ''' </summary>
    Public Property VerificationCode() As UInt32
        Get
            Dim rc As UInt32 = mVerificationCode
            Return rc
        End Get
        Set(ByVal value As UInt32)
            mVerificationCode = value
        End Set
    End Property

End Class
