Partial Class ConfigForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents LtbBloomPowerDay As LabeledHorizontalTrackBar
    Friend WithEvents LtbBloomAdaptation As LabeledHorizontalTrackBar
    Friend WithEvents LtbBloomCurveNight As LabeledHorizontalTrackBar
    Friend WithEvents LtbBloomAdaptationMult As LabeledHorizontalTrackBar
    Friend WithEvents LtbBloomLimit As LabeledHorizontalTrackBar
    Friend WithEvents LtbBloomCurveDay As LabeledHorizontalTrackBar
    Friend WithEvents LtbBloomScreenLevelNight As LabeledHorizontalTrackBar
    Friend WithEvents LtbBloomConstantPowerNight As LabeledHorizontalTrackBar
    Friend WithEvents LtbBloomPowerNight As LabeledHorizontalTrackBar
    Friend WithEvents CbOcclusion As System.Windows.Forms.CheckBox
    Friend WithEvents LtbOccAdditiveIlluminationLevel As LabeledHorizontalTrackBar
    Friend WithEvents LtbOccIlluminationLevel As LabeledHorizontalTrackBar
    Friend WithEvents LtbOccBrighteningLevel As LabeledHorizontalTrackBar
    Friend WithEvents LtbOccDarkeningLevel As LabeledHorizontalTrackBar
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CbBloom As System.Windows.Forms.CheckBox
    Friend WithEvents CbPaletteTexture As System.Windows.Forms.CheckBox
    Friend WithEvents LtbColorSaturationDay As LabeledHorizontalTrackBar
    Friend WithEvents LtbColorSaturationNight As LabeledHorizontalTrackBar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents CbWater As System.Windows.Forms.CheckBox
    Friend WithEvents CbShadow As System.Windows.Forms.CheckBox
    Friend WithEvents CbRR As System.Windows.Forms.ComboBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents CbForceRR As System.Windows.Forms.CheckBox
    Friend WithEvents CbAFLevel As System.Windows.Forms.ComboBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents CbForceAF As System.Windows.Forms.CheckBox
    Friend WithEvents CbReflection As System.Windows.Forms.CheckBox
    Friend WithEvents CbMotionBlur As System.Windows.Forms.CheckBox
    Friend WithEvents LtbMotionBlurVelocity As LabeledHorizontalTrackBar
    Friend WithEvents LtbMotionBlurRotation As LabeledHorizontalTrackBar
    Friend WithEvents TpLighting As System.Windows.Forms.TabPage
End Class
