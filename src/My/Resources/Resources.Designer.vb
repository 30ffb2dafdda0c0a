Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Public Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Возвращает кэшированный экземпляр ResourceManager, использованный этим классом.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ENBSeries_Configurator_for_GTA_SA.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Переопределяет свойство CurrentUICulture для текущего потока всех
        '''  обращений к ресурсу с помощью этого класса ресурса,.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property about_x200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("about_x200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property activateAtStart() As String
            Get
                Return ResourceManager.GetString("activateAtStart", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property activateAtStartInfo() As String
            Get
                Return ResourceManager.GetString("activateAtStartInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property additiveIlluminationLevel() As String
            Get
                Return ResourceManager.GetString("additiveIlluminationLevel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property additiveIlluminationLevelInfo() As String
            Get
                Return ResourceManager.GetString("additiveIlluminationLevelInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property additiveReflection() As String
            Get
                Return ResourceManager.GetString("additiveReflection", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property additiveReflectionInfo() As String
            Get
                Return ResourceManager.GetString("additiveReflectionInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property alternativeDepth() As String
            Get
                Return ResourceManager.GetString("alternativeDepth", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property alternativeDepthInfo() As String
            Get
                Return ResourceManager.GetString("alternativeDepthInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property ambientOcclusion() As String
            Get
                Return ResourceManager.GetString("ambientOcclusion", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property ambientOcclusionInfo() As String
            Get
                Return ResourceManager.GetString("ambientOcclusionInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property antialias() As String
            Get
                Return ResourceManager.GetString("antialias", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property antialiasInfo() As String
            Get
                Return ResourceManager.GetString("antialiasInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloom() As String
            Get
                Return ResourceManager.GetString("bloom", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomAdaptationLevel() As String
            Get
                Return ResourceManager.GetString("bloomAdaptationLevel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomAdaptationLevelInfo() As String
            Get
                Return ResourceManager.GetString("bloomAdaptationLevelInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomAdaptationMultiplier() As String
            Get
                Return ResourceManager.GetString("bloomAdaptationMultiplier", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomAdaptationMultiplierInfo() As String
            Get
                Return ResourceManager.GetString("bloomAdaptationMultiplierInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomConstantDayPower() As String
            Get
                Return ResourceManager.GetString("bloomConstantDayPower", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomConstantDayPowerInfo() As String
            Get
                Return ResourceManager.GetString("bloomConstantDayPowerInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomConstantNightPower() As String
            Get
                Return ResourceManager.GetString("bloomConstantNightPower", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomConstantNightPowerInfo() As String
            Get
                Return ResourceManager.GetString("bloomConstantNightPowerInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomDayPower() As String
            Get
                Return ResourceManager.GetString("bloomDayPower", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomDayPowerInfo() As String
            Get
                Return ResourceManager.GetString("bloomDayPowerInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property bloomdiff2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bloomdiff2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomFadeTime() As String
            Get
                Return ResourceManager.GetString("bloomFadeTime", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomFadeTimeInfo() As String
            Get
                Return ResourceManager.GetString("bloomFadeTimeInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomGammaDayCurve() As String
            Get
                Return ResourceManager.GetString("bloomGammaDayCurve", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomGammaDayCurveInfo() As String
            Get
                Return ResourceManager.GetString("bloomGammaDayCurveInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomGammaNightCurve() As String
            Get
                Return ResourceManager.GetString("bloomGammaNightCurve", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomGammaNightCurveInfo() As String
            Get
                Return ResourceManager.GetString("bloomGammaNightCurveInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomInfo() As String
            Get
                Return ResourceManager.GetString("bloomInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomLimit() As String
            Get
                Return ResourceManager.GetString("bloomLimit", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomLimitInfo() As String
            Get
                Return ResourceManager.GetString("bloomLimitInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomNightPower() As String
            Get
                Return ResourceManager.GetString("bloomNightPower", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomNightPowerInfo() As String
            Get
                Return ResourceManager.GetString("bloomNightPowerInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomQ() As String
            Get
                Return ResourceManager.GetString("bloomQ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomQInfo() As String
            Get
                Return ResourceManager.GetString("bloomQInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomScreenDayLevel() As String
            Get
                Return ResourceManager.GetString("bloomScreenDayLevel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomScreenDayLevelInfo() As String
            Get
                Return ResourceManager.GetString("bloomScreenDayLevelInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomScreenNightLevel() As String
            Get
                Return ResourceManager.GetString("bloomScreenNightLevel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bloomScreenNightLevelInfo() As String
            Get
                Return ResourceManager.GetString("bloomScreenNightLevelInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property browse() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("browse", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bugfixMode() As String
            Get
                Return ResourceManager.GetString("bugfixMode", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property bugfixModeInfo() As String
            Get
                Return ResourceManager.GetString("bugfixModeInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property carrefdiff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("carrefdiff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property chromePower() As String
            Get
                Return ResourceManager.GetString("chromePower", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property chromePowerInfo() As String
            Get
                Return ResourceManager.GetString("chromePowerInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property colorDarkeningAmountDay() As String
            Get
                Return ResourceManager.GetString("colorDarkeningAmountDay", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property colorDarkeningAmountDayInfo() As String
            Get
                Return ResourceManager.GetString("colorDarkeningAmountDayInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property colorDarkeningAmountNight() As String
            Get
                Return ResourceManager.GetString("colorDarkeningAmountNight", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property colorDarkeningAmountNightInfo() As String
            Get
                Return ResourceManager.GetString("colorDarkeningAmountNightInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property colordiff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("colordiff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property colorGammaCurveDay() As String
            Get
                Return ResourceManager.GetString("colorGammaCurveDay", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property colorGammaCurveDayInfo() As String
            Get
                Return ResourceManager.GetString("colorGammaCurveDayInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property colorGammaCurveNight() As String
            Get
                Return ResourceManager.GetString("colorGammaCurveNight", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property colorGammaCurveNightInfo() As String
            Get
                Return ResourceManager.GetString("colorGammaCurveNightInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property colorPaletteTexture() As String
            Get
                Return ResourceManager.GetString("colorPaletteTexture", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property colorPaletteTextureInfo() As String
            Get
                Return ResourceManager.GetString("colorPaletteTextureInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property colorSaturationDay() As String
            Get
                Return ResourceManager.GetString("colorSaturationDay", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property colorSaturationDayInfo() As String
            Get
                Return ResourceManager.GetString("colorSaturationDayInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property colorSaturationNight() As String
            Get
                Return ResourceManager.GetString("colorSaturationNight", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property colorSaturationNightInfo() As String
            Get
                Return ResourceManager.GetString("colorSaturationNightInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property colorScreenLevelDay() As String
            Get
                Return ResourceManager.GetString("colorScreenLevelDay", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property colorScreenLevelDayInfo() As String
            Get
                Return ResourceManager.GetString("colorScreenLevelDayInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property colorScreenLevelNight() As String
            Get
                Return ResourceManager.GetString("colorScreenLevelNight", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property colorScreenLevelNightInfo() As String
            Get
                Return ResourceManager.GetString("colorScreenLevelNightInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property currentFrameReflection() As String
            Get
                Return ResourceManager.GetString("currentFrameReflection", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property currentFrameReflectionInfo() As String
            Get
                Return ResourceManager.GetString("currentFrameReflectionInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property del_x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("del_x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property depthbias() As String
            Get
                Return ResourceManager.GetString("depthbias", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property depthbiasInfo() As String
            Get
                Return ResourceManager.GetString("depthbiasInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property disableShaderOptim() As String
            Get
                Return ResourceManager.GetString("disableShaderOptim", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property disableShaderOptimInfo() As String
            Get
                Return ResourceManager.GetString("disableShaderOptimInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property displayRefreshRateHz() As String
            Get
                Return ResourceManager.GetString("displayRefreshRateHz", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property displayRefreshRateHzInfo() As String
            Get
                Return ResourceManager.GetString("displayRefreshRateHzInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property dof() As String
            Get
                Return ResourceManager.GetString("dof", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property dofBlurinessRange() As String
            Get
                Return ResourceManager.GetString("dofBlurinessRange", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property dofBlurinessRangeInfo() As String
            Get
                Return ResourceManager.GetString("dofBlurinessRangeInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property dofdiff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dofdiff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property dofFocusRange() As String
            Get
                Return ResourceManager.GetString("dofFocusRange", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property dofFocusRangeInfo() As String
            Get
                Return ResourceManager.GetString("dofFocusRangeInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property dofInfo() As String
            Get
                Return ResourceManager.GetString("dofInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property dofNumberOfPasses() As String
            Get
                Return ResourceManager.GetString("dofNumberOfPasses", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property dofNumberOfPassesInfo() As String
            Get
                Return ResourceManager.GetString("dofNumberOfPassesInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property dofQuality() As String
            Get
                Return ResourceManager.GetString("dofQuality", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property dofQualityInfo() As String
            Get
                Return ResourceManager.GetString("dofQualityInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property enbcfg_x64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("enbcfg_x64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property envBumpFactor() As String
            Get
                Return ResourceManager.GetString("envBumpFactor", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property envBumpFactorInfo() As String
            Get
                Return ResourceManager.GetString("envBumpFactorInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property envBumpMapping() As String
            Get
                Return ResourceManager.GetString("envBumpMapping", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property envBumpMappingInfo() As String
            Get
                Return ResourceManager.GetString("envBumpMappingInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property envBumpOffset() As String
            Get
                Return ResourceManager.GetString("envBumpOffset", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property envBumpOffsetInfo() As String
            Get
                Return ResourceManager.GetString("envBumpOffsetInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property file_ok_x24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("file_ok_x24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property filterQ() As String
            Get
                Return ResourceManager.GetString("filterQ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property filterQInfo() As String
            Get
                Return ResourceManager.GetString("filterQInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property forceAnisotropicFiltering() As String
            Get
                Return ResourceManager.GetString("forceAnisotropicFiltering", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property forceAnisotropicFilteringInfo() As String
            Get
                Return ResourceManager.GetString("forceAnisotropicFilteringInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property forceDisplayRefreshRate() As String
            Get
                Return ResourceManager.GetString("forceDisplayRefreshRate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property forceDisplayRefreshRateInfo() As String
            Get
                Return ResourceManager.GetString("forceDisplayRefreshRateInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property globaldiff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("globaldiff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property go_x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("go_x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property go_x21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("go_x21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property hdd_x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hdd_x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property idea_x24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("idea_x24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property illuminationLevel() As String
            Get
                Return ResourceManager.GetString("illuminationLevel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property illuminationLevelInfo() As String
            Get
                Return ResourceManager.GetString("illuminationLevelInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property indirectLighting() As String
            Get
                Return ResourceManager.GetString("indirectLighting", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property indirectLightingInfo() As String
            Get
                Return ResourceManager.GetString("indirectLightingInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property info_x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("info_x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property info_x24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("info_x24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property input() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("input", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property inputBloom() As String
            Get
                Return ResourceManager.GetString("inputBloom", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property inputBloomInfo() As String
            Get
                Return ResourceManager.GetString("inputBloomInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property inputCombo() As String
            Get
                Return ResourceManager.GetString("inputCombo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property inputComboInfo() As String
            Get
                Return ResourceManager.GetString("inputComboInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property inputMod() As String
            Get
                Return ResourceManager.GetString("inputMod", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property inputModInfo() As String
            Get
                Return ResourceManager.GetString("inputModInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property inputOcclusion() As String
            Get
                Return ResourceManager.GetString("inputOcclusion", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property inputOcclusionInfo() As String
            Get
                Return ResourceManager.GetString("inputOcclusionInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property inputReflection() As String
            Get
                Return ResourceManager.GetString("inputReflection", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property inputReflectionInfo() As String
            Get
                Return ResourceManager.GetString("inputReflectionInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property inputScreenshot() As String
            Get
                Return ResourceManager.GetString("inputScreenshot", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property inputScreenshotInfo() As String
            Get
                Return ResourceManager.GetString("inputScreenshotInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property inputShadow() As String
            Get
                Return ResourceManager.GetString("inputShadow", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property inputShadowInfo() As String
            Get
                Return ResourceManager.GetString("inputShadowInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property inputShowFps() As String
            Get
                Return ResourceManager.GetString("inputShowFps", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property inputShowFpsInfo() As String
            Get
                Return ResourceManager.GetString("inputShowFpsInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property inputWater() As String
            Get
                Return ResourceManager.GetString("inputWater", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property inputWaterInfo() As String
            Get
                Return ResourceManager.GetString("inputWaterInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property logo3_x24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo3_x24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property lowresReflection() As String
            Get
                Return ResourceManager.GetString("lowresReflection", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property lowresReflectionInfo() As String
            Get
                Return ResourceManager.GetString("lowresReflectionInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property maxAnisotropy() As String
            Get
                Return ResourceManager.GetString("maxAnisotropy", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property maxAnisotropyInfo() As String
            Get
                Return ResourceManager.GetString("maxAnisotropyInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property motionblur() As String
            Get
                Return ResourceManager.GetString("motionblur", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property motionblurdiff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("motionblurdiff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property motionblurInfo() As String
            Get
                Return ResourceManager.GetString("motionblurInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property motionblurQ() As String
            Get
                Return ResourceManager.GetString("motionblurQ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property motionblurQInfo() As String
            Get
                Return ResourceManager.GetString("motionblurQInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property motionblurRotation() As String
            Get
                Return ResourceManager.GetString("motionblurRotation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property motionblurRotationInfo() As String
            Get
                Return ResourceManager.GetString("motionblurRotationInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property motionblurVelocity() As String
            Get
                Return ResourceManager.GetString("motionblurVelocity", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property motionblurVelocityInfo() As String
            Get
                Return ResourceManager.GetString("motionblurVelocityInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property mrtRendering() As String
            Get
                Return ResourceManager.GetString("mrtRendering", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property mrtRenderingInfo() As String
            Get
                Return ResourceManager.GetString("mrtRenderingInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property net_x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("net_x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property new_txt_x24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("new_txt_x24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property noiseFiltering() As String
            Get
                Return ResourceManager.GetString("noiseFiltering", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property noiseFilteringInfo() As String
            Get
                Return ResourceManager.GetString("noiseFilteringInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property occlusion() As String
            Get
                Return ResourceManager.GetString("occlusion", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property occlusionAlphaBlend() As String
            Get
                Return ResourceManager.GetString("occlusionAlphaBlend", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property occlusionAlphaBlendInfo() As String
            Get
                Return ResourceManager.GetString("occlusionAlphaBlendInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property occlusionAlphaTest() As String
            Get
                Return ResourceManager.GetString("occlusionAlphaTest", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property occlusionAlphaTestInfo() As String
            Get
                Return ResourceManager.GetString("occlusionAlphaTestInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property occlusionBrighteningLevel() As String
            Get
                Return ResourceManager.GetString("occlusionBrighteningLevel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property occlusionBrighteningLevelInfo() As String
            Get
                Return ResourceManager.GetString("occlusionBrighteningLevelInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property occlusionDarkeningLevel() As String
            Get
                Return ResourceManager.GetString("occlusionDarkeningLevel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property occlusionDarkeningLevelInfo() As String
            Get
                Return ResourceManager.GetString("occlusionDarkeningLevelInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property occlusionFadeDistance() As String
            Get
                Return ResourceManager.GetString("occlusionFadeDistance", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property occlusionFadeDistanceInfo() As String
            Get
                Return ResourceManager.GetString("occlusionFadeDistanceInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property occlusionInfo() As String
            Get
                Return ResourceManager.GetString("occlusionInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property occlusionQ() As String
            Get
                Return ResourceManager.GetString("occlusionQ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property occlusionQInfo() As String
            Get
                Return ResourceManager.GetString("occlusionQInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ok_x24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ok_x24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property oversaturation() As String
            Get
                Return ResourceManager.GetString("oversaturation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property oversaturationInfo() As String
            Get
                Return ResourceManager.GetString("oversaturationInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property performance_x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("performance_x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property performance_x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("performance_x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ppldiff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ppldiff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property quadVertexBuffer() As String
            Get
                Return ResourceManager.GetString("quadVertexBuffer", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property quadVertexBufferInfo() As String
            Get
                Return ResourceManager.GetString("quadVertexBufferInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property reflection() As String
            Get
                Return ResourceManager.GetString("reflection", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property reflectionDepthBias() As String
            Get
                Return ResourceManager.GetString("reflectionDepthBias", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property reflectionDepthBiasInfo() As String
            Get
                Return ResourceManager.GetString("reflectionDepthBiasInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property reflectionFlip() As String
            Get
                Return ResourceManager.GetString("reflectionFlip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property reflectionFlipInfo() As String
            Get
                Return ResourceManager.GetString("reflectionFlipInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property reflectionInfo() As String
            Get
                Return ResourceManager.GetString("reflectionInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property reflectionPower() As String
            Get
                Return ResourceManager.GetString("reflectionPower", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property reflectionPowerInfo() As String
            Get
                Return ResourceManager.GetString("reflectionPowerInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property reflectionQ() As String
            Get
                Return ResourceManager.GetString("reflectionQ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property reflectionQInfo() As String
            Get
                Return ResourceManager.GetString("reflectionQInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property reflectionSourceSpecular() As String
            Get
                Return ResourceManager.GetString("reflectionSourceSpecular", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property reflectionSourceSpecularInfo() As String
            Get
                Return ResourceManager.GetString("reflectionSourceSpecularInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property reflectionSourceTextureFactor() As String
            Get
                Return ResourceManager.GetString("reflectionSourceTextureFactor", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property reflectionSourceTextureFactorInfo() As String
            Get
                Return ResourceManager.GetString("reflectionSourceTextureFactorInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property save_x24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("save_x24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property searchprogram_x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("searchprogram_x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property set_txt_x24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("set_txt_x24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property settings_x24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("settings_x24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property settings_x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("settings_x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shaders3_0() As String
            Get
                Return ResourceManager.GetString("shaders3_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shaders3_0Info() As String
            Get
                Return ResourceManager.GetString("shaders3_0Info", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadow() As String
            Get
                Return ResourceManager.GetString("shadow", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowAmountDay() As String
            Get
                Return ResourceManager.GetString("shadowAmountDay", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowAmountDayInfo() As String
            Get
                Return ResourceManager.GetString("shadowAmountDayInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowAmountNight() As String
            Get
                Return ResourceManager.GetString("shadowAmountNight", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowAmountNightInfo() As String
            Get
                Return ResourceManager.GetString("shadowAmountNightInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowBlurRange() As String
            Get
                Return ResourceManager.GetString("shadowBlurRange", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowBlurRangeInfo() As String
            Get
                Return ResourceManager.GetString("shadowBlurRangeInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property shadowdiff2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadowdiff2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowFadeEnd() As String
            Get
                Return ResourceManager.GetString("shadowFadeEnd", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowFadeEndInfo() As String
            Get
                Return ResourceManager.GetString("shadowFadeEndInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowFadeStart() As String
            Get
                Return ResourceManager.GetString("shadowFadeStart", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowFadeStartInfo() As String
            Get
                Return ResourceManager.GetString("shadowFadeStartInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowFilter() As String
            Get
                Return ResourceManager.GetString("shadowFilter", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowFilterInfo() As String
            Get
                Return ResourceManager.GetString("shadowFilterInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowFilterQ() As String
            Get
                Return ResourceManager.GetString("shadowFilterQ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowFilterQInfo() As String
            Get
                Return ResourceManager.GetString("shadowFilterQInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowInfo() As String
            Get
                Return ResourceManager.GetString("shadowInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowQ() As String
            Get
                Return ResourceManager.GetString("shadowQ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowQInfo() As String
            Get
                Return ResourceManager.GetString("shadowQInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowScreenLevelDay() As String
            Get
                Return ResourceManager.GetString("shadowScreenLevelDay", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowScreenLevelDayInfo() As String
            Get
                Return ResourceManager.GetString("shadowScreenLevelDayInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowScreenLevelNight() As String
            Get
                Return ResourceManager.GetString("shadowScreenLevelNight", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property shadowScreenLevelNightInfo() As String
            Get
                Return ResourceManager.GetString("shadowScreenLevelNightInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property shutdown_red_x241() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shutdown_red_x241", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property singlePassReflection() As String
            Get
                Return ResourceManager.GetString("singlePassReflection", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property singlePassReflectionInfo() As String
            Get
                Return ResourceManager.GetString("singlePassReflectionInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property specularColorMax() As String
            Get
                Return ResourceManager.GetString("specularColorMax", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property specularColorMaxInfo() As String
            Get
                Return ResourceManager.GetString("specularColorMaxInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property specularColorMin() As String
            Get
                Return ResourceManager.GetString("specularColorMin", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property specularColorMinInfo() As String
            Get
                Return ResourceManager.GetString("specularColorMinInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property specularColorMultiplier() As String
            Get
                Return ResourceManager.GetString("specularColorMultiplier", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property specularColorMultiplierInfo() As String
            Get
                Return ResourceManager.GetString("specularColorMultiplierInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property specularGlossinessMax() As String
            Get
                Return ResourceManager.GetString("specularGlossinessMax", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property specularGlossinessMaxInfo() As String
            Get
                Return ResourceManager.GetString("specularGlossinessMaxInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property specularGlossinessMin() As String
            Get
                Return ResourceManager.GetString("specularGlossinessMin", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property specularGlossinessMinInfo() As String
            Get
                Return ResourceManager.GetString("specularGlossinessMinInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property specularGlossinessMultiplier() As String
            Get
                Return ResourceManager.GetString("specularGlossinessMultiplier", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property specularGlossinessMultiplierInfo() As String
            Get
                Return ResourceManager.GetString("specularGlossinessMultiplierInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ssaodiff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ssaodiff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property undo_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("undo_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property user_x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property videocard_x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("videocard_x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property water() As String
            Get
                Return ResourceManager.GetString("water", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property waterDeepness() As String
            Get
                Return ResourceManager.GetString("waterDeepness", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property waterDeepnessInfo() As String
            Get
                Return ResourceManager.GetString("waterDeepnessInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property waterDeepSmooth() As String
            Get
                Return ResourceManager.GetString("waterDeepSmooth", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property waterDeepSmoothInfo() As String
            Get
                Return ResourceManager.GetString("waterDeepSmoothInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property waterdiff2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("waterdiff2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property waterInfo() As String
            Get
                Return ResourceManager.GetString("waterInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property waterQ() As String
            Get
                Return ResourceManager.GetString("waterQ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованную строку.
        '''</summary>
        Public ReadOnly Property waterQInfo() As String
            Get
                Return ResourceManager.GetString("waterQInfo", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
