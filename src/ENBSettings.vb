''' <summary>
''' Holds one value per key of a sectioned INI file of rendering options, with fields grouped to
''' mirror its [PROXY] through [DEPTHOFFIELD] sections and each field initializer acting as that
''' key's default. LoadFromFile reads the file through INIFile and passes each raw string through
''' GetIniValue and then GetIntegerValue or GetBooleanValue. Those helpers fall back to the matching
''' field of the shared DefaultSettings instance and clamp numbers to a per-key range. SaveToFile
''' writes the same sections and keys in the same order, with Booleans as 1 or 0 and enums and key
''' codes as numbers, so its output can be read back by LoadFromFile. The shared default instance is
''' built once with the parameterless constructor, and every section that LoadFromFile finds takes
''' its fallbacks from it.
''' </summary>
<Serializable()>
Public Class ENBSettings
    ''' <summary>
    ''' Underlying values are Maximum = 0, Average = 1 and Minimum = 2. Every quality key is loaded
    ''' clamped to 0–2 and saved as that number, so a file value of 1 means Average.
    ''' </summary>
    Public Enum EffectQuality As Byte
        Maximum
        Average
        Minimum
    End Enum
    ''' <summary>
    ''' Each member's value is the power of two of its multiplier: x1 = 0, x2 = 1, x4 = 2, x8 = 3
    ''' and x16 = 4. LoadFromFile and SaveToFile convert between this index and the multiplier
    ''' written in the file.
    ''' </summary>
    Public Enum AnisotropyFilteringLevel As Byte
        x1
        x2
        x4
        x8
        x16
    End Enum
    '[PROXY]
    Public EnableProxyLibrary = False
    ''' <summary>
    ''' Like EnableProxyLibrary, this is declared without a type, so it is an Object field; it
    ''' starts as a Boolean, and LoadFromFile stores GetBooleanValue's result in it.
    ''' </summary>
    Public InitProxyFunctions = False
    Public ProxyLibrary As String = ""
    '[GLOBAL]
    Public UseEffect As Boolean = False
    Public AlternativeDepth As Boolean = False
    Public AllowAntialias As Boolean = False
    Public SkipShaderOptimization As Boolean = False
    Public QuadVertexBuffer As Boolean = False
    Public EnableShaders_3_0 As Boolean = False
    ''' <summary>
    ''' LoadFromFile clamps this to 0–5, which keeps the parsed Integer inside Byte range when it is
    ''' assigned here.
    ''' </summary>
    Public BugFixMode As Byte = 3 ' 0-5
    Public AdditionalConfigFile As String = ""
    '[EFFECT]
    Public EnableBloom As Boolean = False
    Public EnableOcclusion As Boolean = False
    Public EnableReflection As Boolean = True
    Public EnableMotionBlur As Boolean = False
    Public EnableWater As Boolean = True
    Public EnableShadow As Boolean = False
    Public EnableDepthOfField As Boolean = False
    ''' <summary>
    ''' Clamped to 0–1000 on load, which fits the UShort range.
    ''' </summary>
    Public DepthBias As UShort = 100 ' 0-1000
    '[INPUT]
    Public KeyUseEffect As Keys = Keys.F12
    Public KeyBloom As Keys = Keys.F9
    Public KeyOcclusion As Keys = Keys.F10
    Public KeyReflection As Keys = Keys.F11
    Public KeyCombination As Keys = Keys.ShiftKey
    Public KeyScreenshot As Keys = Keys.Snapshot
    Public KeyShadow As Keys = Keys.F8
    Public KeyWater As Keys = Keys.F7
    Public KeyShowFPS As Keys = Keys.Multiply
    '[REFLECTION]
    Public ReflectionPower As Byte = 70 ' 0-100
    Public ChromePower As Byte = 20 ' 0-100
    Public UseCurrentFrameReflection As Boolean = False
    ''' <summary>
    ''' Minimum is value 2, so an absent or unreadable ReflectionQuality key loads as 2.
    ''' </summary>
    Public ReflectionQuality As EffectQuality = EffectQuality.Minimum
    Public ReflectionSourceSpecular As Byte = 0 ' 0-100
    Public ReflectionSourceTFactor As Byte = 0 ' 0-100
    Public UseAdditiveReflection As Boolean = False
    Public ReflectionDepthBias As UShort = 0 ' 0-1000
    Public UseLowResReflection As Boolean = False
    Public ReflectionSinglePass As Boolean = False
    Public UseEnvBump As Boolean = False
    Public EnvBumpAmount As UShort = 0 ' 0-1000
    Public EnvBumpOffset As UShort = 0 ' 0-1000
    Public ReflectionFlip As Boolean = False
    '[BLOOM]
    Public BloomPowerDay As Byte = 10 ' 0-100
    ''' <summary>
    ''' This is the only UInteger setting. Its 0–1000000 range still fits the Integer that
    ''' GetIntegerValue works in.
    ''' </summary>
    Public BloomFadeTime As UInteger = 4000 ' 0-1000000
    Public BloomConstantDay As Byte = 5 ' 0-100
    Public BloomQuality As EffectQuality = EffectQuality.Minimum
    Public BloomScreenLevelDay As Byte = 10 ' 0-100
    Public BloomCurveDay As SByte = 0 ' -10-10
    Public BloomPowerNight As Byte = 10 ' 0-100
    Public BloomConstantNight As Byte = 10 ' 0-100
    ''' <summary>
    ''' No range is noted here, but LoadFromFile clamps this to -10–10, the same as BloomCurveDay.
    ''' </summary>
    Public BloomCurveNight As SByte = 0
    Public BloomScreenLevelNight As Byte = 10 ' 0-100
    Public BloomAdaptationScreenLevel As Byte = 10 ' 0-100
    Public BloomAdaptationMultiplier As Byte = 10 ' 0-100
    Public BloomAllowOversaturation As Boolean = False
    ''' <summary>
    ''' Loaded with the range 0–255, which is the whole Byte range, so any parsed value that fits a
    ''' Byte is kept as is.
    ''' </summary>
    Public BloomMaxLimit As Byte = 20
    '[SSAO]
    Public UseFilter As Boolean = False
    Public OcclusionQuality As EffectQuality = EffectQuality.Minimum
    Public FilterQuality As EffectQuality = EffectQuality.Minimum
    Public DarkeningLevel As Byte = 10 ' 0-100
    Public BrighteningLevel As Byte = 10 ' 0-100
    Public IlluminationLevel As Byte = 10 ' 0-100
    Public AdditiveIlluminationLevel As Byte = 10 ' 0-100
    Public UseAmbientOcclusion As Boolean = False
    Public UseIndirectLightning As Boolean = False
    '[COLORCORRECTION]
    Public DarkeningAmountDay As SByte = 0 ' -100-100
    Public ScreenLevelDay As Byte = 10 ' 0-100
    Public ScreenLevelNight As Byte = 10 ' 0-100
    ''' <summary>
    ''' This is the only color-correction default below zero. The SByte type holds the -100–100
    ''' range used on load.
    ''' </summary>
    Public DarkeningAmountNight As SByte = -10 ' -100-100
    Public GammaCurveDay As SByte = 0 ' -10-10
    Public GammaCurveNight As SByte = 0 ' -10-10
    Public ColorSaturationDay As SByte = 0 ' -10-10
    Public ColorSaturationNight As SByte = 0 ' -10-10
    Public UsePaletteTexture As Boolean = False
    '[WATER]
    Public UseWaterDeep As Boolean = False
    Public WaterDeepness As UShort = 100 ' 0-1000
    Public WaterQuality As EffectQuality = EffectQuality.Minimum
    '[SHADOW]
    Public ShadowFadeStart As UShort = 200 ' 0-1000
    Public ShadowFadeEnd As UShort = 500 ' 0-1000
    Public ShadowAmountDay As Byte = 40 ' 0-100
    Public ShadowAmountNight As Byte = 20 ' 0-100
    Public ShadowScreenLevelDay As Byte = 10 ' 0-100
    Public ShadowScreenLevelNight As Byte = 10 ' 0-100
    Public ShadowQuality As EffectQuality = EffectQuality.Minimum
    Public UseShadowFilter As Boolean = False
    ''' <summary>
    ''' In the file this uses the key name FilterQuality inside the shadow section. It is kept apart
    ''' from the SSAO FilterQuality only by the section it sits in.
    ''' </summary>
    Public ShadowFilterQuality As EffectQuality = EffectQuality.Minimum
    Public ShadowBlurRange As Byte = 20 ' 0-100
    '[ENGINE]
    Public ForceAnisotropicFiltering As Boolean = False
    ''' <summary>
    ''' Stored as the enum index, while the file holds the multiplier. The default x4 is index 2 and
    ''' appears in the file as 4.
    ''' </summary>
    Public MaxAnisotropy As AnisotropyFilteringLevel = AnisotropyFilteringLevel.x4
    Public ForceDisplayRefreshRate As Boolean = False
    Public DisplayRefreshRateHz As UShort = 60 ' 60-240
    '[MOTIONBLUR]
    Public MotionBlurQuality As EffectQuality = EffectQuality.Minimum
    Public MotionBlurVelocity As UShort = 0
    ''' <summary>
    ''' Field initializers run in declaration order, so this copies MotionBlurVelocity's initial 0
    ''' when the object is built. The two fields are not linked after that.
    ''' </summary>
    Public MotionBlurRotation As UShort = MotionBlurVelocity '0-10000
    '[PERPIXELLIGHTING]
    Public SpecularColorMin As Byte = 0 ' 0-100
    Public SpecularColorMax As Byte = 10 ' 0-100
    Public SpecularColorMultiplier As Byte = 10 ' 0-100
    Public SpecularGlossinessMin As Byte = 0 ' 0-100
    ''' <summary>
    ''' Declared without a type, so this is an Object holding the Integer 30. Unlike the Byte fields
    ''' around it, a loaded value stays an Integer in 0–100.
    ''' </summary>
    Public SpecularGlossinessMax = 30 ' 0-100
    Public SpecularGlossinessMultiplier As Byte = 10 ' 0-100
    '[DEPTHOFFIELD]
    Public DOFQuality As EffectQuality = EffectQuality.Minimum
    Public DOFNumberOfPasses As Byte = 1 ' 1-5
    Public DOFFocusRange As UShort = 900 ' 0-1000
    Public DOFBlurinessRange As Byte = 1 ' 1-10

    ''' <summary>
    ''' Built once when the class is first used, from the field initializers alone, and never loaded
    ''' from a file. Its fields are public, so changing them changes the fallbacks that every later
    ''' LoadFromFile uses.
    ''' </summary>
    Private Shared _defaultSettings As ENBSettings = New ENBSettings
    Public Sub New()

    End Sub
    ''' <summary>
    ''' Field initializers have already run when LoadFromFile starts. A missing file therefore
    ''' leaves a plain default instance.
    ''' </summary>
    Public Sub New(ByVal File As String)
        LoadFromFile(File)
    End Sub
    ''' <summary>
    ''' Returns the same shared object on every call rather than a copy, so callers that change it
    ''' affect all later loads.
    ''' </summary>
    Public Shared ReadOnly Property DefaultSettings As ENBSettings
        Get
            Return _defaultSettings
        End Get
    End Property
    ''' <summary>
    ''' Each section is looked up by name, and a section that is absent leaves its fields at their
    ''' current values. Inside a section that is present, every key is reassigned, and a missing or
    ''' unparsable key takes the DefaultSettings value rather than keeping the current one.
    ''' Reloading an edited instance can therefore reset fields whose keys are absent from the file.
    ''' </summary>
    Public Sub LoadFromFile(ByVal File As String)
        ' When the file does not exist the method returns without a message, and the instance
        ' keeps whatever values it already had.
        If Not My.Computer.FileSystem.FileExists(File) Then Exit Sub
        Dim ini As New INIFile
        ini.LoadINI(File)
        Dim sec As INIFile.INISection
        '//[PROXY]
        sec = ini.GetSection("proxy")
        If sec IsNot Nothing Then
            EnableProxyLibrary = GetBooleanValue(GetIniValue(sec, "EnableProxyLibrary"), DefaultSettings.EnableProxyLibrary)
            InitProxyFunctions = GetBooleanValue(GetIniValue(sec, "InitProxyFunctions"), DefaultSettings.InitProxyFunctions)
            ' String keys skip the parse helpers. A missing key yields the empty string from
            ' GetIniValue and not DefaultSettings.ProxyLibrary.
            ProxyLibrary = GetIniValue(sec, "ProxyLibrary")
        End If
        '//[GLOBAL]
        sec = ini.GetSection("global")
        If sec IsNot Nothing Then
            UseEffect = GetBooleanValue(GetIniValue(sec, "UseEffect"), DefaultSettings.UseEffect)
            AlternativeDepth = GetBooleanValue(GetIniValue(sec, "AlternativeDepth"), DefaultSettings.AlternativeDepth)
            AllowAntialias = GetBooleanValue(GetIniValue(sec, "AllowAntialias"), DefaultSettings.AllowAntialias)
            ' Numeric keys follow one pattern: read the raw text, parse and clamp it to the range,
            ' and then let the Integer narrow into the field's smaller type.
            BugFixMode = GetIntegerValue(GetIniValue(sec, "BugFixMode"), DefaultSettings.BugFixMode, 0, 5)
            SkipShaderOptimization = GetBooleanValue(GetIniValue(sec, "SkipShaderOptimization"), DefaultSettings.SkipShaderOptimization)
            QuadVertexBuffer = GetBooleanValue(GetIniValue(sec, "QuadVertexBuffer"), DefaultSettings.QuadVertexBuffer)
            EnableShaders_3_0 = GetBooleanValue(GetIniValue(sec, "EnableShaders_3_0"), DefaultSettings.EnableShaders_3_0)
            AdditionalConfigFile = GetIniValue(sec, "AdditionalConfigFile")
        End If
        '//[EFFECT]
        sec = ini.GetSection("effect")
        If sec IsNot Nothing Then
            EnableBloom = GetBooleanValue(GetIniValue(sec, "EnableBloom"), DefaultSettings.EnableBloom)
            EnableOcclusion = GetBooleanValue(GetIniValue(sec, "EnableOcclusion"), DefaultSettings.EnableOcclusion)
            EnableReflection = GetBooleanValue(GetIniValue(sec, "EnableReflection"), DefaultSettings.EnableReflection)
            EnableMotionBlur = GetBooleanValue(GetIniValue(sec, "EnableMotionBlur"), DefaultSettings.EnableMotionBlur)
            EnableWater = GetBooleanValue(GetIniValue(sec, "EnableWater"), DefaultSettings.EnableWater)
            EnableShadow = GetBooleanValue(GetIniValue(sec, "EnableShadow"), DefaultSettings.EnableShadow)
            DepthBias = GetIntegerValue(GetIniValue(sec, "DepthBias"), DefaultSettings.DepthBias, 0, 1000)
            EnableDepthOfField = GetBooleanValue(GetIniValue(sec, "EnableDepthOfField"), DefaultSettings.EnableDepthOfField)
        End If
        '//[INPUT]
        sec = ini.GetSection("input")
        If sec IsNot Nothing Then
            ' Clamping to 1–255 keeps the code within single-byte key values. For example, a file
            ' value of 300 loads as 255, and 0 loads as 1.
            KeyUseEffect = GetIntegerValue(GetIniValue(sec, "KeyUseEffect"), DefaultSettings.KeyUseEffect, 1, 255)
            KeyBloom = GetIntegerValue(GetIniValue(sec, "KeyBloom"), DefaultSettings.KeyBloom, 1, 255)
            KeyOcclusion = GetIntegerValue(GetIniValue(sec, "KeyOcclusion"), DefaultSettings.KeyOcclusion, 1, 255)
            KeyReflection = GetIntegerValue(GetIniValue(sec, "KeyReflection"), DefaultSettings.KeyReflection, 1, 255)
            KeyCombination = GetIntegerValue(GetIniValue(sec, "KeyCombination"), DefaultSettings.KeyCombination, 1, 255)
            KeyScreenshot = GetIntegerValue(GetIniValue(sec, "KeyScreenshot"), DefaultSettings.KeyScreenshot, 1, 255)
            KeyShadow = GetIntegerValue(GetIniValue(sec, "KeyShadow"), DefaultSettings.KeyShadow, 1, 255)
            KeyWater = GetIntegerValue(GetIniValue(sec, "KeyWater"), DefaultSettings.KeyWater, 1, 255)
            KeyShowFPS = GetIntegerValue(GetIniValue(sec, "KeyShowFPS"), DefaultSettings.KeyShowFPS, 1, 255)
        End If
        '//[REFLECTION]
        sec = ini.GetSection("reflection")
        If sec IsNot Nothing Then
            ReflectionPower = GetIntegerValue(GetIniValue(sec, "ReflectionPower"), DefaultSettings.ReflectionPower, 0, 100)
            ChromePower = GetIntegerValue(GetIniValue(sec, "ChromePower"), DefaultSettings.ChromePower, 0, 100)
            UseCurrentFrameReflection = GetBooleanValue(GetIniValue(sec, "UseCurrentFrameReflection"), DefaultSettings.UseCurrentFrameReflection)
            ' The 0–2 clamp covers all three EffectQuality members, and the Integer result
            ' converts straight to the enum.
            ReflectionQuality = GetIntegerValue(GetIniValue(sec, "ReflectionQuality"), DefaultSettings.ReflectionQuality, 0, 2)
            ReflectionSourceSpecular = GetIntegerValue(GetIniValue(sec, "ReflectionSourceSpecular"), DefaultSettings.ReflectionSourceSpecular, 0, 100)
            ReflectionSourceTFactor = GetIntegerValue(GetIniValue(sec, "ReflectionSourceTFactor"), DefaultSettings.ReflectionSourceTFactor, 0, 100)
            UseAdditiveReflection = GetBooleanValue(GetIniValue(sec, "UseAdditiveReflection"), DefaultSettings.UseAdditiveReflection)
            ReflectionDepthBias = GetIntegerValue(GetIniValue(sec, "ReflectionDepthBias"), DefaultSettings.ReflectionDepthBias, 0, 1000)
            UseLowResReflection = GetBooleanValue(GetIniValue(sec, "UseLowResReflection"), DefaultSettings.UseLowResReflection)
            ReflectionSinglePass = GetBooleanValue(GetIniValue(sec, "ReflectionSinglePass"), DefaultSettings.ReflectionSinglePass)
            UseEnvBump = GetBooleanValue(GetIniValue(sec, "UseEnvBump"), DefaultSettings.UseEnvBump)
            EnvBumpAmount = GetIntegerValue(GetIniValue(sec, "EnvBumpAmount"), DefaultSettings.EnvBumpAmount, 0, 1000)
            EnvBumpOffset = GetIntegerValue(GetIniValue(sec, "EnvBumpOffset"), DefaultSettings.EnvBumpOffset, 0, 1000)
            ReflectionFlip = GetBooleanValue(GetIniValue(sec, "ReflectionFlip"), DefaultSettings.ReflectionFlip)
        End If
        '//[BLOOM]
        sec = ini.GetSection("bloom")
        If sec IsNot Nothing Then
            BloomPowerDay = GetIntegerValue(GetIniValue(sec, "BloomPowerDay"), DefaultSettings.BloomPowerDay, 0, 100)
            ' Example: a file value of 2000000 is clamped to 1000000, and a negative value becomes
            ' 0 before it is stored in the UInteger.
            BloomFadeTime = GetIntegerValue(GetIniValue(sec, "BloomFadeTime"), DefaultSettings.BloomFadeTime, 0, 1000000)
            BloomConstantDay = GetIntegerValue(GetIniValue(sec, "BloomConstantDay"), DefaultSettings.BloomConstantDay, 0, 100)
            BloomQuality = GetIntegerValue(GetIniValue(sec, "BloomQuality"), DefaultSettings.BloomQuality, 0, 2)
            BloomScreenLevelDay = GetIntegerValue(GetIniValue(sec, "BloomScreenLevelDay"), DefaultSettings.BloomScreenLevelDay, 0, 100)
            ' The -10–10 clamp makes negative values fit the SByte field.
            BloomCurveDay = GetIntegerValue(GetIniValue(sec, "BloomCurveDay"), DefaultSettings.BloomCurveDay, -10, 10)

            BloomPowerNight = GetIntegerValue(GetIniValue(sec, "BloomPowerNight"), DefaultSettings.BloomPowerNight, 0, 100)
            BloomConstantNight = GetIntegerValue(GetIniValue(sec, "BloomConstantNight"), DefaultSettings.BloomConstantNight, 0, 100)
            BloomCurveNight = GetIntegerValue(GetIniValue(sec, "BloomCurveNight"), DefaultSettings.BloomCurveNight, -10, 10)
            BloomScreenLevelNight = GetIntegerValue(GetIniValue(sec, "BloomScreenLevelNight"), DefaultSettings.BloomScreenLevelNight, 0, 100)

            BloomAdaptationScreenLevel = GetIntegerValue(GetIniValue(sec, "BloomAdaptationScreenLevel"), DefaultSettings.BloomAdaptationScreenLevel, 0, 100)
            BloomAdaptationMultiplier = GetIntegerValue(GetIniValue(sec, "BloomAdaptationMultiplier"), DefaultSettings.BloomAdaptationMultiplier, 0, 100)
            BloomAllowOversaturation = GetBooleanValue(GetIniValue(sec, "BloomAllowOversaturation"), DefaultSettings.BloomAllowOversaturation)
            BloomMaxLimit = GetIntegerValue(GetIniValue(sec, "BloomMaxLimit"), DefaultSettings.BloomMaxLimit, 0, 255)
        End If
        '//[SSAO]
        sec = ini.GetSection("ssao")
        If sec IsNot Nothing Then
            UseFilter = GetBooleanValue(GetIniValue(sec, "UseFilter"), DefaultSettings.UseFilter)
            OcclusionQuality = GetIntegerValue(GetIniValue(sec, "OcclusionQuality"), DefaultSettings.OcclusionQuality, 0, 2)
            FilterQuality = GetIntegerValue(GetIniValue(sec, "FilterQuality"), DefaultSettings.FilterQuality, 0, 2)
            DarkeningLevel = GetIntegerValue(GetIniValue(sec, "DarkeningLevel"), DefaultSettings.DarkeningLevel, 0, 100)
            BrighteningLevel = GetIntegerValue(GetIniValue(sec, "BrighteningLevel"), DefaultSettings.BrighteningLevel, 0, 100)
            IlluminationLevel = GetIntegerValue(GetIniValue(sec, "IlluminationLevel"), DefaultSettings.IlluminationLevel, 0, 100)
            AdditiveIlluminationLevel = GetIntegerValue(GetIniValue(sec, "AdditiveIlluminationLevel"), DefaultSettings.AdditiveIlluminationLevel, 0, 100)
            UseAmbientOcclusion = GetBooleanValue(GetIniValue(sec, "UseAmbientOcclusion"), DefaultSettings.UseAmbientOcclusion)
            UseIndirectLightning = GetBooleanValue(GetIniValue(sec, "UseIndirectLightning"), DefaultSettings.UseIndirectLightning)
        End If
        '//[COLORCORRECTION]
        sec = ini.GetSection("colorcorrection")
        If sec IsNot Nothing Then
            DarkeningAmountDay = GetIntegerValue(GetIniValue(sec, "DarkeningAmountDay"), DefaultSettings.DarkeningAmountDay, -100, 100)
            ScreenLevelDay = GetIntegerValue(GetIniValue(sec, "ScreenLevelDay"), DefaultSettings.ScreenLevelDay, 0, 100)
            ScreenLevelNight = GetIntegerValue(GetIniValue(sec, "ScreenLevelNight"), DefaultSettings.ScreenLevelNight, 0, 100)
            DarkeningAmountNight = GetIntegerValue(GetIniValue(sec, "DarkeningAmountNight"), DefaultSettings.DarkeningAmountNight, -100, 100)
            GammaCurveDay = GetIntegerValue(GetIniValue(sec, "GammaCurveDay"), DefaultSettings.GammaCurveDay, -10, 10)
            GammaCurveNight = GetIntegerValue(GetIniValue(sec, "GammaCurveNight"), DefaultSettings.GammaCurveNight, -10, 10)
            ColorSaturationDay = GetIntegerValue(GetIniValue(sec, "ColorSaturationDay"), DefaultSettings.ColorSaturationDay, -10, 10)
            ColorSaturationNight = GetIntegerValue(GetIniValue(sec, "ColorSaturationNight"), DefaultSettings.ColorSaturationNight, -10, 10)
            UsePaletteTexture = GetBooleanValue(GetIniValue(sec, "UsePaletteTexture"), DefaultSettings.UsePaletteTexture)
        End If
        '//[WATER]
        sec = ini.GetSection("water")
        If sec IsNot Nothing Then
            UseWaterDeep = GetBooleanValue(GetIniValue(sec, "UseWaterDeep"), DefaultSettings.UseWaterDeep)
            WaterDeepness = GetIntegerValue(GetIniValue(sec, "WaterDeepness"), DefaultSettings.WaterDeepness, 0, 1000)
            WaterQuality = GetIntegerValue(GetIniValue(sec, "WaterQuality"), DefaultSettings.WaterQuality, 0, 2)
        End If
        '//[SHADOW]
        sec = ini.GetSection("shadow")
        If sec IsNot Nothing Then
            ShadowFadeStart = GetIntegerValue(GetIniValue(sec, "ShadowFadeStart"), DefaultSettings.ShadowFadeStart, 0, 1000)
            ' The lower bound is the ShadowFadeStart just loaded. For example, a start of 600 and
            ' an end of 500 in the file give an end of 600. The clamp applies only to a parsed
            ' value, so when the key is absent the default of 500 is stored as is.
            ShadowFadeEnd = GetIntegerValue(GetIniValue(sec, "ShadowFadeEnd"), DefaultSettings.ShadowFadeEnd, Me.ShadowFadeStart, 1000)
            ShadowAmountDay = GetIntegerValue(GetIniValue(sec, "ShadowAmountDay"), DefaultSettings.ShadowAmountDay, 0, 100)
            ShadowAmountNight = GetIntegerValue(GetIniValue(sec, "ShadowAmountNight"), DefaultSettings.ShadowAmountNight, 0, 100)
            ShadowScreenLevelDay = GetIntegerValue(GetIniValue(sec, "ShadowScreenLevelDay"), DefaultSettings.ShadowScreenLevelDay, 0, 100)
            ShadowScreenLevelNight = GetIntegerValue(GetIniValue(sec, "ShadowScreenLevelNight"), DefaultSettings.ShadowScreenLevelNight, 0, 100)
            ShadowQuality = GetIntegerValue(GetIniValue(sec, "ShadowQuality"), DefaultSettings.ShadowQuality, 0, 2)
            UseShadowFilter = GetBooleanValue(GetIniValue(sec, "UseShadowFilter"), DefaultSettings.UseShadowFilter)
            ' Reads FilterQuality from the shadow section, matching the key name that SaveToFile
            ' writes under [SHADOW].
            ShadowFilterQuality = GetIntegerValue(GetIniValue(sec, "FilterQuality"), DefaultSettings.ShadowFilterQuality, 0, 2)
            ShadowBlurRange = GetIntegerValue(GetIniValue(sec, "ShadowBlurRange"), DefaultSettings.ShadowBlurRange, 0, 100)
        End If
        '//[ENGINE]
        sec = ini.GetSection("engine")
        If sec IsNot Nothing Then
            ForceAnisotropicFiltering = GetBooleanValue(GetIniValue(sec, "ForceAnisotropicFiltering"), DefaultSettings.ForceAnisotropicFiltering)
            ' The fallback turns the default index into its multiplier, CInt(2 ^ 2) = 4. The
            ' parsed value is clamped to 1–16, and the cases round it up to the next supported
            ' power of two.
            Select Case GetIntegerValue(GetIniValue(sec, "MaxAnisotropy"), CInt(2 ^ CByte(DefaultSettings.MaxAnisotropy)), 1, 16)
                Case 1
                    MaxAnisotropy = AnisotropyFilteringLevel.x1
                Case 2
                    MaxAnisotropy = AnisotropyFilteringLevel.x2
                ' A file value of 3 rounds up to x4. Values of 5 to 7 likewise round up to x8 in
                ' the next case.
                Case 3, 4
                    MaxAnisotropy = AnisotropyFilteringLevel.x4
                Case 5, 6, 7, 8
                    MaxAnisotropy = AnisotropyFilteringLevel.x8
                ' Only 9 to 16 reach this case after the clamp, so 12, for instance, becomes x16.
                Case Else
                    MaxAnisotropy = AnisotropyFilteringLevel.x16
            End Select
            ForceDisplayRefreshRate = GetBooleanValue(GetIniValue(sec, "ForceDisplayRefreshRate"), DefaultSettings.ForceDisplayRefreshRate)
            ' The lower bound is 60, so a file value of 0 or 30 loads as 60 and not as the key's
            ' default.
            DisplayRefreshRateHz = GetIntegerValue(GetIniValue(sec, "DisplayRefreshRateHz"), DefaultSettings.DisplayRefreshRateHz, 60, 240)
        End If
        '//[MOTIONBLUR]
        sec = ini.GetSection("motionblur")
        If sec IsNot Nothing Then
            MotionBlurQuality = GetIntegerValue(GetIniValue(sec, "MotionBlurQuality"), DefaultSettings.MotionBlurQuality, 0, 2)
            MotionBlurVelocity = GetIntegerValue(GetIniValue(sec, "MotionBlurVelocity"), DefaultSettings.MotionBlurVelocity, 0, 10000)
            ' The fallback is DefaultSettings.MotionBlurRotation, which is 0 because it was copied
            ' from the velocity initializer.
            MotionBlurRotation = GetIntegerValue(GetIniValue(sec, "MotionBlurRotation"), DefaultSettings.MotionBlurRotation, 0, 10000)
        End If
        '//[PERPIXELLIGHTING]
        sec = ini.GetSection("perpixellighting")
        If sec IsNot Nothing Then
            SpecularColorMin = GetIntegerValue(GetIniValue(sec, "SpecularColorMin"), DefaultSettings.SpecularColorMin, 0, 100)
            SpecularColorMax = GetIntegerValue(GetIniValue(sec, "SpecularColorMax"), DefaultSettings.SpecularColorMax, 0, 100)
            SpecularColorMultiplier = GetIntegerValue(GetIniValue(sec, "SpecularColorMultiplier"), DefaultSettings.SpecularColorMultiplier, 0, 100)
            SpecularGlossinessMin = GetIntegerValue(GetIniValue(sec, "SpecularGlossinessMin"), DefaultSettings.SpecularGlossinessMin, 0, 100)
            ' The default passed here is the Object field of the shared instance, which late
            ' binding converts to the Integer parameter.
            SpecularGlossinessMax = GetIntegerValue(GetIniValue(sec, "SpecularGlossinessMax"), DefaultSettings.SpecularGlossinessMax, 0, 100)
            SpecularGlossinessMultiplier = GetIntegerValue(GetIniValue(sec, "SpecularGlossinessMultiplier"), DefaultSettings.SpecularGlossinessMultiplier, 0, 100)
        End If
        '//[DEPTHOFFIELD]
        sec = ini.GetSection("depthoffield")
        If sec IsNot Nothing Then
            DOFQuality = GetIntegerValue(GetIniValue(sec, "DOFQuality"), DefaultSettings.DOFQuality, 0, 2)
            ' Example: a file value of 0 loads as 1, and 9 loads as 5.
            DOFNumberOfPasses = GetIntegerValue(GetIniValue(sec, "DOFNumberOfPasses"), DefaultSettings.DOFNumberOfPasses, 1, 5)
            DOFFocusRange = GetIntegerValue(GetIniValue(sec, "DOFFocusRange"), DefaultSettings.DOFFocusRange, 0, 1000)
            DOFBlurinessRange = GetIntegerValue(GetIniValue(sec, "DOFBlurinessRange"), DefaultSettings.DOFBlurinessRange, 1, 10)
        End If
    End Sub
    Public Sub SaveToFile(ByVal File As String)
        ' Opening with append set to False replaces any existing file, and the whole file is
        ' rewritten from this instance.
        Dim sw As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(File, False)
        Try
            With sw
                ' Section headers and keys follow the order that LoadFromFile reads them in, so a
                ' saved file loads every field back.
                .WriteLine("[PROXY]")
                .WriteLine("EnableProxyLibrary=" & BoolToString(EnableProxyLibrary))
                .WriteLine("InitProxyFunctions=" & BoolToString(InitProxyFunctions))
                .WriteLine("ProxyLibrary=" & ProxyLibrary)
                .WriteLine("[GLOBAL]")
                .WriteLine("UseEffect=" & BoolToString(UseEffect))
                .WriteLine("AlternativeDepth=" & BoolToString(AlternativeDepth))
                .WriteLine("AllowAntialias=" & BoolToString(AllowAntialias))
                ' Concatenating a number writes its decimal text, which GetIntegerValue parses
                ' back.
                .WriteLine("BugFixMode=" & BugFixMode)
                .WriteLine("SkipShaderOptimization=" & BoolToString(SkipShaderOptimization))
                .WriteLine("QuadVertexBuffer=" & BoolToString(QuadVertexBuffer))
                .WriteLine("EnableShaders_3_0=" & BoolToString(EnableShaders_3_0))
                .WriteLine("AdditionalConfigFile=" & AdditionalConfigFile)
                .WriteLine("[EFFECT]")
                .WriteLine("EnableBloom=" & BoolToString(EnableBloom))
                .WriteLine("EnableOcclusion=" & BoolToString(EnableOcclusion))
                .WriteLine("EnableReflection=" & BoolToString(EnableReflection))
                .WriteLine("EnableMotionBlur=" & BoolToString(EnableMotionBlur))
                .WriteLine("EnableWater=" & BoolToString(EnableWater))
                .WriteLine("EnableShadow=" & BoolToString(EnableShadow))
                .WriteLine("DepthBias=" & DepthBias)
                .WriteLine("EnableDepthOfField=" & BoolToString(EnableDepthOfField))
                .WriteLine("[INPUT]")
                ' Concatenating a Keys value writes its numeric code, not its name, which is the
                ' form LoadFromFile parses back.
                .WriteLine("KeyUseEffect=" & KeyUseEffect)
                .WriteLine("KeyBloom=" & KeyBloom)
                .WriteLine("KeyOcclusion=" & KeyOcclusion)
                .WriteLine("KeyReflection=" & KeyReflection)
                .WriteLine("KeyCombination=" & KeyCombination)
                .WriteLine("KeyScreenshot=" & KeyScreenshot)
                .WriteLine("KeyShadow=" & KeyShadow)
                .WriteLine("KeyWater=" & KeyWater)
                .WriteLine("KeyShowFPS=" & KeyShowFPS)
                .WriteLine("[REFLECTION]")
                .WriteLine("ReflectionPower=" & ReflectionPower)
                .WriteLine("ChromePower=" & ChromePower)
                .WriteLine("UseCurrentFrameReflection=" & BoolToString(UseCurrentFrameReflection))
                ' The enum is written as its number, 0 to 2, and not as a member name.
                .WriteLine("ReflectionQuality=" & ReflectionQuality)
                .WriteLine("ReflectionSourceSpecular=" & ReflectionSourceSpecular)
                .WriteLine("ReflectionSourceTFactor=" & ReflectionSourceTFactor)
                .WriteLine("UseAdditiveReflection=" & BoolToString(UseAdditiveReflection))
                .WriteLine("ReflectionDepthBias=" & ReflectionDepthBias)
                .WriteLine("UseLowResReflection=" & BoolToString(UseLowResReflection))
                .WriteLine("ReflectionSinglePass=" & BoolToString(ReflectionSinglePass))
                .WriteLine("UseEnvBump=" & BoolToString(UseEnvBump))
                .WriteLine("EnvBumpAmount=" & EnvBumpAmount)
                .WriteLine("EnvBumpOffset=" & EnvBumpOffset)
                .WriteLine("ReflectionFlip=" & BoolToString(ReflectionFlip))
                .WriteLine("[BLOOM]")
                .WriteLine("BloomPowerDay=" & BloomPowerDay)
                .WriteLine("BloomFadeTime=" & BloomFadeTime)
                .WriteLine("BloomConstantDay=" & BloomConstantDay)
                .WriteLine("BloomQuality=" & BloomQuality)
                .WriteLine("BloomScreenLevelDay=" & BloomScreenLevelDay)
                .WriteLine("BloomCurveDay=" & BloomCurveDay)
                .WriteLine("BloomPowerNight=" & BloomPowerNight)
                .WriteLine("BloomConstantNight=" & BloomConstantNight)
                .WriteLine("BloomCurveNight=" & BloomCurveNight)
                .WriteLine("BloomScreenLevelNight=" & BloomScreenLevelNight)
                .WriteLine("BloomAdaptationScreenLevel=" & BloomAdaptationScreenLevel)
                .WriteLine("BloomAdaptationMultiplier=" & BloomAdaptationMultiplier)
                .WriteLine("BloomAllowOversaturation=" & BoolToString(BloomAllowOversaturation))
                .WriteLine("BloomMaxLimit=" & BloomMaxLimit)
                .WriteLine("[SSAO]")
                .WriteLine("UseFilter=" & BoolToString(UseFilter))
                .WriteLine("OcclusionQuality=" & OcclusionQuality)
                .WriteLine("FilterQuality=" & FilterQuality)
                .WriteLine("DarkeningLevel=" & DarkeningLevel)
                .WriteLine("BrighteningLevel=" & BrighteningLevel)
                .WriteLine("IlluminationLevel=" & IlluminationLevel)
                .WriteLine("AdditiveIlluminationLevel=" & AdditiveIlluminationLevel)
                .WriteLine("UseAmbientOcclusion=" & BoolToString(UseAmbientOcclusion))
                ' This Boolean is concatenated directly, so it is written as True or False rather
                ' than 1 or 0. Boolean.TryParse in GetBooleanValue still reads it back.
                .WriteLine("UseIndirectLightning=" & UseIndirectLightning)
                .WriteLine("[COLORCORRECTION]")
                .WriteLine("DarkeningAmountDay=" & DarkeningAmountDay)
                .WriteLine("ScreenLevelDay=" & ScreenLevelDay)
                .WriteLine("ScreenLevelNight=" & ScreenLevelNight)
                .WriteLine("DarkeningAmountNight=" & DarkeningAmountNight)
                .WriteLine("GammaCurveDay=" & GammaCurveDay)
                .WriteLine("GammaCurveNight=" & GammaCurveNight)
                .WriteLine("ColorSaturationDay=" & ColorSaturationDay)
                .WriteLine("ColorSaturationNight=" & ColorSaturationNight)
                .WriteLine("UsePaletteTexture=" & BoolToString(UsePaletteTexture))
                .WriteLine("[WATER]")
                .WriteLine("UseWaterDeep=" & BoolToString(UseWaterDeep))
                .WriteLine("WaterDeepness=" & WaterDeepness)
                .WriteLine("WaterQuality=" & WaterQuality)
                .WriteLine("[SHADOW]")
                .WriteLine("ShadowFadeStart=" & ShadowFadeStart)
                .WriteLine("ShadowFadeEnd=" & ShadowFadeEnd)
                .WriteLine("ShadowAmountDay=" & ShadowAmountDay)
                .WriteLine("ShadowAmountNight=" & ShadowAmountNight)
                .WriteLine("ShadowScreenLevelDay=" & ShadowScreenLevelDay)
                .WriteLine("ShadowScreenLevelNight=" & ShadowScreenLevelNight)
                .WriteLine("ShadowQuality=" & ShadowQuality)
                .WriteLine("UseShadowFilter=" & BoolToString(UseShadowFilter))
                ' Written under the FilterQuality key, the same name the SSAO section uses, and
                ' read back by the shadow block of LoadFromFile.
                .WriteLine("FilterQuality=" & ShadowFilterQuality)
                .WriteLine("ShadowBlurRange=" & ShadowBlurRange)
                .WriteLine("[ENGINE]")
                .WriteLine("ForceAnisotropicFiltering=" & BoolToString(ForceAnisotropicFiltering))
                ' Writes the multiplier rather than the index, so x8 (index 3) is written as 2 ^ 3
                ' = 8. The Double result of ^ prints without decimals for these whole numbers.
                .WriteLine("MaxAnisotropy=" & 2 ^ CByte(MaxAnisotropy))
                .WriteLine("ForceDisplayRefreshRate=" & BoolToString(ForceDisplayRefreshRate))
                .WriteLine("DisplayRefreshRateHz=" & DisplayRefreshRateHz)
                .WriteLine("[MOTIONBLUR]")
                .WriteLine("MotionBlurQuality=" & MotionBlurQuality)
                .WriteLine("MotionBlurVelocity=" & MotionBlurVelocity)
                .WriteLine("MotionBlurRotation=" & MotionBlurRotation)
                .WriteLine("[PERPIXELLIGHTING]")
                .WriteLine("SpecularColorMin=" & SpecularColorMin)
                .WriteLine("SpecularColorMax=" & SpecularColorMax)
                .WriteLine("SpecularColorMultiplier=" & SpecularColorMultiplier)
                .WriteLine("SpecularGlossinessMin=" & SpecularGlossinessMin)
                .WriteLine("SpecularGlossinessMax=" & SpecularGlossinessMax)
                .WriteLine("SpecularGlossinessMultiplier=" & SpecularGlossinessMultiplier)
                .WriteLine("[DEPTHOFFIELD]")
                .WriteLine("DOFQuality=" & DOFQuality)
                .WriteLine("DOFNumberOfPasses=" & DOFNumberOfPasses)
                .WriteLine("DOFFocusRange=" & DOFFocusRange)
                .WriteLine("DOFBlurinessRange=" & DOFBlurinessRange)
            End With
        Finally
            ' Runs even if a write throws, so the file handle is released in either case.
            sw.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Turns a missing key into the empty string. Both parse helpers fail on the empty string, so a
    ''' missing key ends in the caller's default.
    ''' </summary>
    Private Shared Function GetIniValue(ByVal Section As INIFile.INISection, ByVal Key As String) As String
        Dim node As INIFile.INISection.INIKey = Section.GetKey(Key)
        If Not node Is Nothing Then
            Return node.value
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Parses the text and clamps it into MinVal–MaxVal, returning DefaultValue when parsing fails.
    ''' Example with 0–100: "150" gives 100, "-5" gives 0, and "abc" or a number too large for an
    ''' Integer gives the default.
    ''' </summary>
    Private Shared Function GetIntegerValue(ByVal Val As String, ByVal DefaultValue As Integer, Optional ByVal MinVal As Integer = Integer.MinValue, Optional ByVal MaxVal As Integer = Integer.MaxValue) As Integer
        Dim res As Integer = DefaultValue
        ' TryParse writes 0 into res when it fails, so the earlier assignment of DefaultValue does
        ' not survive a failed parse.
        If Integer.TryParse(Val, res) Then
            res = Math.Max(res, MinVal)
            res = Math.Min(res, MaxVal)
            Return res
        Else
            ' The default comes back without the clamp, so a default outside MinVal–MaxVal is
            ' stored unchanged.
            Return DefaultValue
        End If
    End Function
    ''' <summary>
    ''' Accepts the words True or False in any case first, then any integer, where a number above 0
    ''' means True. For example, "1" and "7" give True, "0" and "-3" give False, and "yes" or an
    ''' empty string give the default.
    ''' </summary>
    Private Shared Function GetBooleanValue(ByVal Val As String, ByVal DefaultValue As Boolean) As Boolean
        Dim res As Boolean = DefaultValue
        If Boolean.TryParse(Val, res) Then
            Return res
        End If
        Dim n As Integer = 0
        ' This integer path lets the "1" and "0" written by BoolToString be read back, since
        ' Boolean.TryParse rejects digits.
        If Integer.TryParse(Val, n) Then
            If n > 0 Then Return True Else Return False
        End If
        Return DefaultValue
    End Function
    ''' <summary>
    ''' Produces the "1" or "0" that SaveToFile writes for most Boolean keys, and GetBooleanValue
    ''' reads both back through its integer path.
    ''' </summary>
    Private Shared Function BoolToString(ByVal Val As Boolean) As String
        If Val Then
            Return "1"
        Else
            Return "0"
        End If
    End Function
End Class
