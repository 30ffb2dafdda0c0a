' Declares one part of a partial Windows Forms form class, marked as designer-generated, holding
' the form's control fields and one profile field. Most fields are labeled horizontal track bars,
' backed by labels, combo boxes, check boxes and key-input boxes, plus a timer and a background
' worker. Every control field is declared WithEvents, so other parts of the class can attach
' handlers with Handles clauses. The profile field is private to this class, while the controls
' are Friend and reachable across the assembly.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ConfigForm
    Inherits System.Windows.Forms.Form

    'Требуется для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control instance moves any
    ''' Handles-clause handlers to it, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents LtbShadowIntensityDay As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents LtbShadowFadeEnd As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents CbShadowFilterQ As System.Windows.Forms.ComboBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents CbShadowQ As System.Windows.Forms.ComboBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents LtbShadowFadeStart As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents LtbShadowScreenLevelNight As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents LtbShadowBlurRange As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents Label62 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite the Cb prefix, this field is a CheckBox, not a ComboBox like those on the fields
    ''' above, so the prefix alone does not give a control's type.
    ''' </summary>
    Friend WithEvents CbShadowFilter As System.Windows.Forms.CheckBox
    Friend WithEvents LtbWaterFactor As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents LtbColorDarkeningDay As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents LtbColorScreenNight As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents LtbColorScreenDay As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents LtbColorDarkeningNight As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents LtbColorCurveDay As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents LtbColorCurveNight As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents CbQuadVertexBuffer As System.Windows.Forms.CheckBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents IkbFps As ENBSeries_Configurator_for_GTA_SA.InputKeyBox
    Friend WithEvents IkbScreenshot As ENBSeries_Configurator_for_GTA_SA.InputKeyBox
    Friend WithEvents LtbReflectionChromePower As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents LtbReflectionPower As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents LtbEnvBumpOffset As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents LtbEnvBumpAmount As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents LtbReflectionSourceTFactor As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents LtbReflectionSourceSpecular As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents LtbReflectionDepthBias As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents LtbBloomScreenLevelDay As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    Friend WithEvents LtbBloomConstantPowerDay As ENBSeries_Configurator_for_GTA_SA.LabeledHorizontalTrackBar
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread and only while enabled, so its handlers
    ''' can touch controls directly.
    ''' </summary>
    Friend WithEvents FirstRunTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' BackgroundWorker runs DoWork on a thread-pool thread, so controls must be updated from
    ''' ProgressChanged or RunWorkerCompleted, which run on the UI thread when the worker is started
    ''' from it.
    ''' </summary>
    Friend WithEvents BgwActive As System.ComponentModel.BackgroundWorker

#Region "Fields"

    'Private Declarations
    Dim CurrentProfile As Profile

#End Region

End Class
