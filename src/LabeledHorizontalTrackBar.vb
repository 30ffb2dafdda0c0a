''' <summary>
''' A horizontal slider with three labels: the lower bound, the current value and the upper bound,
''' all sitting in the LabelLayout table. Range and step properties pass straight through to
''' MainTrackBar, and the label texts are rebuilt from the track bar's values whenever a bound, a
''' format string or the value changes. Each change of value from the inner track bar first
''' refreshes the value label and then raises this control's ValueChanged event. The constructor
''' sets the defaults and fills both sets of labels.
''' </summary>
Public Class LabeledHorizontalTrackBar
    ''' <summary>
    ''' Both format fields are composite format strings passed to String.Format with the integer as
    ''' argument 0, so "{0:0}" on 42 yields "42". A format that throws in String.Format makes the
    ''' setter that stored it throw as well.
    ''' </summary>
    Private _ValueStrFormat As String = "{0:0}"
    Private _BoundsStrFormat As String = "{0:0}"
    Private _BoundLabelsVisible As Boolean
    Private _ValueLabelVisible As Boolean

    Public Property ValueStringFormat As String
        Get
            Return _ValueStrFormat
        End Get
        Set(value As String)
            _ValueStrFormat = value
            UpdateValueLabel()
        End Set
    End Property
    Public Property BoundsStringFormat As String
        Get
            Return _BoundsStrFormat
        End Get
        Set(value As String)
            _BoundsStrFormat = value
            UpdateBoundLabels()
        End Set
    End Property
    ''' <summary>
    ''' Only column 1 is resized here; columns 0 and 2 keep whatever widths ShowValueLabel last gave
    ''' them. ShowValueLabel reads this flag, so set this first.
    ''' </summary>
    Public Property ShowBoundLabels As Boolean
        Get
            Return _BoundLabelsVisible
        End Get
        Set(value As Boolean)
            _BoundLabelsVisible = value
            If _BoundLabelsVisible Then
                LMin.Visible = True
                LMax.Visible = True
                LabelLayout.ColumnStyles(1).SizeType = SizeType.Percent
                LabelLayout.ColumnStyles(1).Width = 33
            Else
                LMin.Visible = False
                LMax.Visible = False
                LabelLayout.ColumnStyles(1).SizeType = SizeType.Percent
                LabelLayout.ColumnStyles(1).Width = 100
            End If
        End Set
    End Property
    Public Property ValueLabelAlignment As HorizontalAlignment
        Get
            ' A TextAlign other than the three middle alignments matches no case and returns the
            ' enum's default, HorizontalAlignment.Left.
            Select Case LValue.TextAlign
                Case ContentAlignment.MiddleLeft
                    Return HorizontalAlignment.Left
                Case ContentAlignment.MiddleCenter
                    Return HorizontalAlignment.Center
                Case ContentAlignment.MiddleRight
                    Return HorizontalAlignment.Right
            End Select
        End Get
        Set(value As HorizontalAlignment)
            Select Case value
                Case HorizontalAlignment.Left
                    LValue.TextAlign = ContentAlignment.MiddleLeft
                Case HorizontalAlignment.Center
                    LValue.TextAlign = ContentAlignment.MiddleCenter
                Case HorizontalAlignment.Right
                    LValue.TextAlign = ContentAlignment.MiddleRight
            End Select
        End Set
    End Property
    Public Property ShowValueLabel As Boolean
        Get
            Return _ValueLabelVisible
        End Get
        Set(value As Boolean)
            _ValueLabelVisible = value
            ' Percent widths share the row: with bounds shown, each label gets a third (33/33/33).
            ' Without bounds, the middle column is set to 100.
            If value Then
                LValue.Visible = True
                If ShowBoundLabels Then
                    LabelLayout.ColumnStyles(0).Width = 33
                    LabelLayout.ColumnStyles(1).Width = 33
                    LabelLayout.ColumnStyles(2).Width = 33
                Else
                    LabelLayout.ColumnStyles(1).Width = 100
                End If
            Else
                ' With the value hidden, the middle column collapses to 0 and the min and max
                ' labels split the row 50/50.
                LValue.Visible = False
                LabelLayout.ColumnStyles(0).Width = 50
                LabelLayout.ColumnStyles(1).Width = 0
                LabelLayout.ColumnStyles(2).Width = 50
            End If
        End Set
    End Property
    Public Property BoundLabelsEnabled As Boolean
        Get
            Return LMin.Enabled
        End Get
        Set(value As Boolean)
            LMin.Enabled = value
            LMax.Enabled = value
        End Set
    End Property
    Public Overrides Property BackColor As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(value As Color)
            MyBase.BackColor = value
            ' Copies the color to the inner track bar so it matches the surrounding control.
            MainTrackBar.BackColor = value
        End Set
    End Property
    Public Property Value As Integer
        Get
            Return MainTrackBar.Value
        End Get
        Set(value As Integer)
            ' TrackBar throws ArgumentOutOfRangeException for a value outside Minimum..Maximum.
            MainTrackBar.Value = value
        End Set
    End Property
    Public Property Minimum As Integer
        Get
            Return MainTrackBar.Minimum
        End Get
        Set(value As Integer)
            MainTrackBar.Minimum = value
            ' The labels read the bounds back from the track bar, so they show whatever range it
            ' actually holds.
            UpdateBoundLabels()
        End Set
    End Property
    Public Property Maximum As Integer
        Get
            Return MainTrackBar.Maximum
        End Get
        Set(value As Integer)
            MainTrackBar.Maximum = value
            UpdateBoundLabels()
        End Set
    End Property
    Public Property TickFrequency As Integer
        Get
            Return MainTrackBar.TickFrequency
        End Get
        Set(value As Integer)
            MainTrackBar.TickFrequency = value
        End Set
    End Property
    Public Property SmallChange As Integer
        Get
            Return MainTrackBar.SmallChange
        End Get
        Set(value As Integer)
            MainTrackBar.SmallChange = value
        End Set
    End Property
    Public Property LargeChange As Integer
        Get
            Return MainTrackBar.LargeChange
        End Get
        Set(value As Integer)
            MainTrackBar.LargeChange = value
        End Set
    End Property
    Sub New()
        InitializeComponent()

        ' These assignments go to the track bar directly and skip the bound-label refresh, which
        ' is why UpdateBoundLabels runs at the end.
        MainTrackBar.Minimum = 0
        MainTrackBar.Maximum = 100

        ShowBoundLabels = False
        BoundLabelsEnabled = False
        BackColor = Color.FromKnownColor(System.Drawing.KnownColor.Control)
        TickFrequency = 10
        SmallChange = 1
        LargeChange = 10
        ' Runs after ShowBoundLabels = False, so the 100 branch is taken for the middle column.
        ShowValueLabel = True
        ValueLabelAlignment = HorizontalAlignment.Center

        UpdateBoundLabels()
        UpdateValueLabel()
    End Sub
    Private Sub MainTrackBar_ValueChanged(sender As Object, e As EventArgs) Handles MainTrackBar.ValueChanged
        ' The label is updated before the event is raised, so handlers see the new text. This runs
        ' for both dragging and programmatic sets of Value.
        UpdateValueLabel()
        RaiseEvent ValueChanged(Me, e)
    End Sub
    Private Sub UpdateBoundLabels()
        LMin.Text = String.Format(BoundsStringFormat, MainTrackBar.Minimum)
        LMax.Text = String.Format(BoundsStringFormat, MainTrackBar.Maximum)
    End Sub
    Private Sub UpdateValueLabel()
        LValue.Text = String.Format(ValueStringFormat, MainTrackBar.Value)
    End Sub
    Public Event ValueChanged(sender As Object, e As EventArgs)
    Private Sub MainTrackBar_MouseEnter(sender As Object, e As EventArgs) Handles MainTrackBar.MouseEnter
        ' Re-raises the inner track bar's MouseEnter as this control's own MouseEnter, so
        ' subscribers hear it when the pointer is over the slider.
        MyBase.OnMouseEnter(e)
    End Sub
End Class
