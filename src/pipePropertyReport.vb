' A Windows form that reports the properties of a pipe chosen by nominal size, schedule and
' material, in units picked from combo boxes. On Load the combo boxes are filled, and the steel
' table is filled with wall thickness and weight for each schedule and size. The calculate button
' turns the schedule and size strings into table indices, reads the thickness, and looks up the
' outside diameter in inches. It then passes both through the geometry formulas and unit
' conversions and writes the results into labels on a shared result form, which it shows modally.
' A zero thickness instead sends a message to a shared error form. Every lookup is by exact text,
' so the combo item strings, the Select Case strings and the table's index order must all stay in
' step.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Friend Class pipePropertyReport
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Shared default instance returned by DefInstance. Either the constructor sets it for the
    ''' startup form, or the DefInstance getter sets it when it builds a new form.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As pipePropertyReport
    ''' <summary>
    ''' True only while the DefInstance getter is constructing a new form, so that the constructor
    ''' knows to register that new object as the default.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Used by every area, inertia and surface formula below. It is declared Single, so each
    ''' expression that mixes it with Double operands is evaluated as Double.
    ''' </summary>
    Const pi As Single = 3.14159265

    Dim admiralty(17, 31, 2) As Double
    Dim aluminium(17, 31, 2) As Double
    Dim brass(17, 31, 2) As Double
    Dim cast(17, 31, 2) As Double
    Dim copper(17, 31, 2) As Double
    Dim nickel(17, 31, 2) As Double
    Dim ferritic(17, 31, 2) As Double
    Dim austenitic(17, 31, 2) As Double
    ''' <summary>
    ''' Table indexed as [schedule, size, field] and read by getThickness and getWeight for every
    ''' material. Field 0 is the wall thickness in inches and field 1 is the weight, which
    ''' convWeight treats as lb per ft. steel_Init fills it on Load. Slots it does not set stay 0,
    ''' and a 0 thickness is what the calculate handler reports as a non-standard combination.
    ''' </summary>
    Dim steel(17, 31, 2) As Double
    Dim titanium(17, 31, 2) As Double
    Dim wrought(17, 31, 2) As Double

    ''' <summary>
    ''' Entry point. The form created here becomes the default instance, because the constructor
    ''' sees that the entry point is declared on this type.
    ''' </summary>
    <System.STAThread()> Public Shared Sub Main()
        Application.Run(New pipePropertyReport())
    End Sub

    Public Sub New()
        MyBase.New()
        ' Only the first qualifying instance becomes the default. Later instances leave the stored
        ' one alone while the field is not Nothing, even if that stored form has been disposed.
        If m_vb6FormDefInstance Is Nothing Then
            ' Set when the DefInstance getter is the caller, so this object is registered before
            ' InitializeComponent runs.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Any reflection exception, such as EntryPoint being Nothing, is swallowed and
                ' leaves no default set.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Lazily returns the shared form and creates a fresh one when none exists. Callers such as the
    ''' other forms in the program can therefore always reach a live instance through this property.
    ''' </summary>
    Public Shared Property DefInstance() As pipePropertyReport
        Get
            ' IsDisposed catches a form that has been closed. Without this check, the getter would
            ' hand back a form whose controls can no longer be shown.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag lets the constructor register the new form. The assignment on the next
                ' line stores the same object again, which also covers the case where a disposed
                ' form still occupied the field and the constructor skipped registration.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New pipePropertyReport()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As pipePropertyReport)
            ' Replaces the shared form. Assigning Nothing makes the next Get build a new one.
            m_vb6FormDefInstance = Value
        End Set
    End Property

    'Form Initialization

    Private Sub diaCombo_Init()
        ' Nominal sizes in the order of the table's second index. getSecIndex and the
        ' outside-diameter Select Case in calButton_Click must match these exact strings.
        diaCombo.Items.Add("1/8")
        diaCombo.Items.Add("1/4")
        diaCombo.Items.Add("3/8")
        diaCombo.Items.Add("1/2")
        diaCombo.Items.Add("3/4")
        diaCombo.Items.Add("1")
        diaCombo.Items.Add("1-1/4")
        diaCombo.Items.Add("1-1/2")
        diaCombo.Items.Add("2")
        diaCombo.Items.Add("2-1/2")
        diaCombo.Items.Add("3")
        diaCombo.Items.Add("3-1/2")
        diaCombo.Items.Add("4")
        diaCombo.Items.Add("5")
        diaCombo.Items.Add("6")
        diaCombo.Items.Add("8")
        diaCombo.Items.Add("10")
        diaCombo.Items.Add("12")
        diaCombo.Items.Add("14")
        diaCombo.Items.Add("16")
        diaCombo.Items.Add("18")
        diaCombo.Items.Add("20")
        diaCombo.Items.Add("22")
        diaCombo.Items.Add("24")
        diaCombo.Items.Add("26")
        diaCombo.Items.Add("28")
        diaCombo.Items.Add("30")
        diaCombo.Items.Add("32")
        diaCombo.Items.Add("34")
        diaCombo.Items.Add("36")
        diaCombo.Items.Add("42")
        ' Index 14 is "6". resetButton_Click uses the same index.
        diaCombo.SelectedIndex = 14
    End Sub

    Private Sub scheduleCombo_Init()
        ' Schedules in the order of the table's first index, as mapped by getFirstIndex.
        scheduleCombo.Items.Add("5S")
        scheduleCombo.Items.Add("10S")
        scheduleCombo.Items.Add("40S")
        scheduleCombo.Items.Add("80S")
        scheduleCombo.Items.Add("STD")
        scheduleCombo.Items.Add("XS")
        scheduleCombo.Items.Add("XXS")
        scheduleCombo.Items.Add("10")
        scheduleCombo.Items.Add("20")
        scheduleCombo.Items.Add("30")
        scheduleCombo.Items.Add("40")
        scheduleCombo.Items.Add("60")
        scheduleCombo.Items.Add("80")
        scheduleCombo.Items.Add("100")
        scheduleCombo.Items.Add("120")
        scheduleCombo.Items.Add("140")
        scheduleCombo.Items.Add("160")
        ' Index 10 is "40", so the form opens on Schedule 40.
        scheduleCombo.SelectedIndex = 10
    End Sub

    Private Sub materialCombo_Init()
        ' Every name here must match a Case in getThickness and getWeight. A name with no match
        ' yields 0 thickness, and the user sees the error form.
        materialCombo.Items.Add("Admiralty")
        materialCombo.Items.Add("Aluminium")
        materialCombo.Items.Add("Brass")
        materialCombo.Items.Add("Cast Iron")
        materialCombo.Items.Add("Copper")
        materialCombo.Items.Add("Nickel")
        materialCombo.Items.Add("Ferritic Stainless Steel")
        materialCombo.Items.Add("Austenitic Stainless Steel")
        materialCombo.Items.Add("Steel")
        materialCombo.Items.Add("Titanium")
        materialCombo.Items.Add("Wrought Iron")
        ' Index 8 is "Steel", the one material whose weight is the table value without a
        ' multiplier.
        materialCombo.SelectedIndex = 8
    End Sub

    Private Sub propCombo_Init()
        ' Unit for the diameters, thickness, areas, modulus and inertia. convLength has a Case for
        ' each entry.
        propCombo.Items.Add("ft")
        propCombo.Items.Add("in")
        propCombo.Items.Add("m")
        propCombo.Items.Add("cm")
        propCombo.Items.Add("mm")
        ' Index 1 is "in", the unit in which the table and the diameters are stored, so the
        ' default output is unconverted.
        propCombo.SelectedIndex = 1
    End Sub

    Private Sub areaCombo1_Init()
        ' Area part of the surface-area-per-length result, matched by the first Select Case in
        ' convSurfArea.
        areaCombo1.Items.Add("ft^2")
        areaCombo1.Items.Add("in^2")
        areaCombo1.Items.Add("m^2")
        areaCombo1.Items.Add("cm^2")
        areaCombo1.Items.Add("mm^2")
        areaCombo1.SelectedIndex = 0
    End Sub

    Private Sub areaCombo2_Init()
        ' Length part of the surface-area result. There is no "mm" here, which matches the second
        ' Select Case in convSurfArea.
        areaCombo2.Items.Add("ft")
        areaCombo2.Items.Add("in")
        areaCombo2.Items.Add("m")
        areaCombo2.Items.Add("cm")
        areaCombo2.SelectedIndex = 0
    End Sub

    Private Sub weightCombo1_Init()
        ' Mass part of the weight-per-length result. convWeight holds a factor from pounds for
        ' each entry, so any new item needs a Case there.
        weightCombo1.Items.Add("lb")
        weightCombo1.Items.Add("Mg")
        weightCombo1.Items.Add("kg")
        weightCombo1.Items.Add("US ton")
        weightCombo1.Items.Add("UK ton")
        weightCombo1.Items.Add("short ton")
        weightCombo1.Items.Add("long ton")
        weightCombo1.Items.Add("metric ton")
        weightCombo1.Items.Add("tonne")
        weightCombo1.Items.Add("t")
        weightCombo1.SelectedIndex = 0
    End Sub

    Private Sub weightCombo2_Init()
        ' Length over which the weight is spread. convWeight treats the table weight as per foot,
        ' so "ft" needs no change.
        weightCombo2.Items.Add("ft")
        weightCombo2.Items.Add("in")
        weightCombo2.Items.Add("m")
        weightCombo2.Items.Add("cm")
        weightCombo2.SelectedIndex = 0
    End Sub


    ''' <summary>
    ''' Fills the table with literal values for rows 0 to 16, sizes 0 to 30 and fields 0 and 1. The
    ''' array's top index in each dimension is never assigned and stays 0. A pair of zeros marks a
    ''' size with no entry for that schedule.
    ''' </summary>
    Private Sub steel_Init(ByRef steelIn(,,) As Double)
        ' Row 0 is schedule 5S. Its first three sizes are zero, so choosing 1/8, 1/4 or 3/8 with
        ' 5S shows the error form.
        steelIn(0, 0, 0) = 0.0#
        steelIn(0, 0, 1) = 0.0#
        steelIn(0, 1, 0) = 0.0#
        steelIn(0, 1, 1) = 0.0#
        steelIn(0, 2, 0) = 0.0#
        steelIn(0, 2, 1) = 0.0#
        steelIn(0, 3, 0) = 0.065
        steelIn(0, 3, 1) = 0.538
        steelIn(0, 4, 0) = 0.065
        steelIn(0, 4, 1) = 0.6838
        steelIn(0, 5, 0) = 0.065
        steelIn(0, 5, 1) = 0.8678
        steelIn(0, 6, 0) = 0.065
        steelIn(0, 6, 1) = 1.1072
        steelIn(0, 7, 0) = 0.065
        steelIn(0, 7, 1) = 1.2739
        steelIn(0, 8, 0) = 0.065
        steelIn(0, 8, 1) = 1.6036
        steelIn(0, 9, 0) = 0.083
        steelIn(0, 9, 1) = 2.4749
        steelIn(0, 10, 0) = 0.083
        steelIn(0, 10, 1) = 3.029
        steelIn(0, 11, 0) = 0.083
        steelIn(0, 11, 1) = 3.4722
        steelIn(0, 12, 0) = 0.083
        steelIn(0, 12, 1) = 3.9154
        steelIn(0, 13, 0) = 0.109
        steelIn(0, 13, 1) = 6.3491
        steelIn(0, 14, 0) = 0.109
        steelIn(0, 14, 1) = 7.5854
        steelIn(0, 15, 0) = 0.109
        steelIn(0, 15, 1) = 9.9136
        steelIn(0, 16, 0) = 0.134
        steelIn(0, 16, 1) = 15.1928
        steelIn(0, 17, 0) = 0.156
        steelIn(0, 17, 1) = 20.9826
        steelIn(0, 18, 0) = 0.156
        steelIn(0, 18, 1) = 23.0652
        steelIn(0, 19, 0) = 0.165
        steelIn(0, 19, 1) = 27.9044
        steelIn(0, 20, 0) = 0.165
        steelIn(0, 20, 1) = 31.4288
        steelIn(0, 21, 0) = 0.188
        steelIn(0, 21, 1) = 39.7793
        steelIn(0, 22, 0) = 0.188
        steelIn(0, 22, 1) = 43.795
        steelIn(0, 23, 0) = 0.218
        steelIn(0, 23, 1) = 55.3702
        steelIn(0, 24, 0) = 0.0#
        steelIn(0, 24, 1) = 0.0#
        steelIn(0, 25, 0) = 0.0#
        steelIn(0, 25, 1) = 0.0#
        steelIn(0, 26, 0) = 0.25
        steelIn(0, 26, 1) = 79.4325
        steelIn(0, 27, 0) = 0.0#
        steelIn(0, 27, 1) = 0.0#
        steelIn(0, 28, 0) = 0.0#
        steelIn(0, 28, 1) = 0.0#
        steelIn(0, 29, 0) = 0.0#
        steelIn(0, 29, 1) = 0.0#
        steelIn(0, 30, 0) = 0.0#
        steelIn(0, 30, 1) = 0.0#
        ' Row 1 is 10S. Sizes 0 to 22 hold the same values as row 7 (schedule 10). Sizes 23 to 25
        ' and 27 to 30 are zero.
        steelIn(1, 0, 0) = 0.049
        steelIn(1, 0, 1) = 0.1863
        steelIn(1, 1, 0) = 0.065
        steelIn(1, 1, 1) = 0.3297
        steelIn(1, 2, 0) = 0.065
        steelIn(1, 2, 1) = 0.4235
        steelIn(1, 3, 0) = 0.083
        steelIn(1, 3, 1) = 0.671
        steelIn(1, 4, 0) = 0.083
        steelIn(1, 4, 1) = 0.8572
        steelIn(1, 5, 0) = 0.109
        steelIn(1, 5, 1) = 1.4039
        steelIn(1, 6, 0) = 0.109
        steelIn(1, 6, 1) = 1.8056
        steelIn(1, 7, 0) = 0.109
        steelIn(1, 7, 1) = 2.0849
        steelIn(1, 8, 0) = 0.109
        steelIn(1, 8, 1) = 2.6379
        steelIn(1, 9, 0) = 0.12
        steelIn(1, 9, 1) = 3.5308
        steelIn(1, 10, 0) = 0.12
        steelIn(1, 10, 1) = 4.3318
        steelIn(1, 11, 0) = 0.12
        steelIn(1, 11, 1) = 4.9726
        steelIn(1, 12, 0) = 0.12
        steelIn(1, 12, 1) = 5.6134
        steelIn(1, 13, 0) = 0.134
        steelIn(1, 13, 1) = 7.7696
        steelIn(1, 14, 0) = 0.134
        steelIn(1, 14, 1) = 9.2894
        steelIn(1, 15, 0) = 0.148
        steelIn(1, 15, 1) = 13.3991
        steelIn(1, 16, 0) = 0.165
        steelIn(1, 16, 1) = 18.6529
        steelIn(1, 17, 0) = 0.18
        steelIn(1, 17, 1) = 24.1646
        steelIn(1, 18, 0) = 0.188
        steelIn(1, 18, 1) = 27.7323
        steelIn(1, 19, 0) = 0.188
        steelIn(1, 19, 1) = 31.748
        steelIn(1, 20, 0) = 0.188
        steelIn(1, 20, 1) = 35.7636
        steelIn(1, 21, 0) = 0.218
        steelIn(1, 21, 1) = 46.0572
        steelIn(1, 22, 0) = 0.218
        steelIn(1, 22, 1) = 50.7137
        steelIn(1, 23, 0) = 0.0#
        steelIn(1, 23, 1) = 0.0#
        steelIn(1, 24, 0) = 0.0#
        steelIn(1, 24, 1) = 0.0#
        steelIn(1, 25, 0) = 0.0#
        steelIn(1, 25, 1) = 0.0#
        steelIn(1, 26, 0) = 0.312
        steelIn(1, 26, 1) = 98.9252
        steelIn(1, 27, 0) = 0.0#
        steelIn(1, 27, 1) = 0.0#
        steelIn(1, 28, 0) = 0.0#
        steelIn(1, 28, 1) = 0.0#
        steelIn(1, 29, 0) = 0.0#
        steelIn(1, 29, 1) = 0.0#
        steelIn(1, 30, 0) = 0.0#
        steelIn(1, 30, 1) = 0.0#
        ' Row 2 is 40S. It has entries only through size 16 ("10"), so any larger size with 40S is
        ' reported as non-standard.
        steelIn(2, 0, 0) = 0.068
        steelIn(2, 0, 1) = 0.2447
        steelIn(2, 1, 0) = 0.088
        steelIn(2, 1, 1) = 0.4248
        steelIn(2, 2, 0) = 0.091
        steelIn(2, 2, 1) = 0.5676
        steelIn(2, 3, 0) = 0.109
        steelIn(2, 3, 1) = 0.851
        steelIn(2, 4, 0) = 0.113
        steelIn(2, 4, 1) = 1.1308
        steelIn(2, 5, 0) = 0.133
        steelIn(2, 5, 1) = 1.679
        steelIn(2, 6, 0) = 0.14
        steelIn(2, 6, 1) = 2.2727
        steelIn(2, 7, 0) = 0.145
        steelIn(2, 7, 1) = 2.7178
        steelIn(2, 8, 0) = 0.154
        steelIn(2, 8, 1) = 3.6529
        steelIn(2, 9, 0) = 0.203
        steelIn(2, 9, 1) = 5.793
        steelIn(2, 10, 0) = 0.216
        steelIn(2, 10, 1) = 7.5758
        steelIn(2, 11, 0) = 0.226
        steelIn(2, 11, 1) = 9.1092
        steelIn(2, 12, 0) = 0.237
        steelIn(2, 12, 1) = 10.7903
        steelIn(2, 13, 0) = 0.258
        steelIn(2, 13, 1) = 14.6176
        steelIn(2, 14, 0) = 0.28
        steelIn(2, 14, 1) = 18.9741
        steelIn(2, 15, 0) = 0.322
        steelIn(2, 15, 1) = 28.5537
        steelIn(2, 16, 0) = 0.365
        steelIn(2, 16, 1) = 40.4828
        steelIn(2, 17, 0) = 0.0#
        steelIn(2, 17, 1) = 0.0#
        steelIn(2, 18, 0) = 0.0#
        steelIn(2, 18, 1) = 0.0#
        steelIn(2, 19, 0) = 0.0#
        steelIn(2, 19, 1) = 0.0#
        steelIn(2, 20, 0) = 0.0#
        steelIn(2, 20, 1) = 0.0#
        steelIn(2, 21, 0) = 0.0#
        steelIn(2, 21, 1) = 0.0#
        steelIn(2, 22, 0) = 0.0#
        steelIn(2, 22, 1) = 0.0#
        steelIn(2, 23, 0) = 0.0#
        steelIn(2, 23, 1) = 0.0#
        steelIn(2, 24, 0) = 0.0#
        steelIn(2, 24, 1) = 0.0#
        steelIn(2, 25, 0) = 0.0#
        steelIn(2, 25, 1) = 0.0#
        steelIn(2, 26, 0) = 0.0#
        steelIn(2, 26, 1) = 0.0#
        steelIn(2, 27, 0) = 0.0#
        steelIn(2, 27, 1) = 0.0#
        steelIn(2, 28, 0) = 0.0#
        steelIn(2, 28, 1) = 0.0#
        steelIn(2, 29, 0) = 0.0#
        steelIn(2, 29, 1) = 0.0#
        steelIn(2, 30, 0) = 0.0#
        steelIn(2, 30, 1) = 0.0#
        ' Row 3 is 80S. Like 40S, it stops at size 16.
        steelIn(3, 0, 0) = 0.095
        steelIn(3, 0, 1) = 0.3145
        steelIn(3, 1, 0) = 0.119
        steelIn(3, 1, 1) = 0.5351
        steelIn(3, 2, 0) = 0.126
        steelIn(3, 2, 1) = 0.7388
        steelIn(3, 3, 0) = 0.147
        steelIn(3, 3, 1) = 1.088
        steelIn(3, 4, 0) = 0.154
        steelIn(3, 4, 1) = 1.4737
        steelIn(3, 5, 0) = 0.179
        steelIn(3, 5, 1) = 2.1717
        steelIn(3, 6, 0) = 0.191
        steelIn(3, 6, 1) = 2.9966
        steelIn(3, 7, 0) = 0.2
        steelIn(3, 7, 1) = 3.6312
        steelIn(3, 8, 0) = 0.218
        steelIn(3, 8, 1) = 5.022
        steelIn(3, 9, 0) = 0.276
        steelIn(3, 9, 1) = 7.661
        steelIn(3, 10, 0) = 0.3
        steelIn(3, 10, 1) = 10.2528
        steelIn(3, 11, 0) = 0.318
        steelIn(3, 11, 1) = 12.505
        steelIn(3, 12, 0) = 0.337
        steelIn(3, 12, 1) = 14.9833
        steelIn(3, 13, 0) = 0.375
        steelIn(3, 13, 1) = 20.7779
        steelIn(3, 14, 0) = 0.432
        steelIn(3, 14, 1) = 28.573
        steelIn(3, 15, 0) = 0.5
        steelIn(3, 15, 1) = 43.3875
        steelIn(3, 16, 0) = 0.5
        steelIn(3, 16, 1) = 54.735
        steelIn(3, 17, 0) = 0.0#
        steelIn(3, 17, 1) = 0.0#
        steelIn(3, 18, 0) = 0.0#
        steelIn(3, 18, 1) = 0.0#
        steelIn(3, 19, 0) = 0.0#
        steelIn(3, 19, 1) = 0.0#
        steelIn(3, 20, 0) = 0.0#
        steelIn(3, 20, 1) = 0.0#
        steelIn(3, 21, 0) = 0.0#
        steelIn(3, 21, 1) = 0.0#
        steelIn(3, 22, 0) = 0.0#
        steelIn(3, 22, 1) = 0.0#
        steelIn(3, 23, 0) = 0.0#
        steelIn(3, 23, 1) = 0.0#
        steelIn(3, 24, 0) = 0.0#
        steelIn(3, 24, 1) = 0.0#
        steelIn(3, 25, 0) = 0.0#
        steelIn(3, 25, 1) = 0.0#
        steelIn(3, 26, 0) = 0.0#
        steelIn(3, 26, 1) = 0.0#
        steelIn(3, 27, 0) = 0.0#
        steelIn(3, 27, 1) = 0.0#
        steelIn(3, 28, 0) = 0.0#
        steelIn(3, 28, 1) = 0.0#
        steelIn(3, 29, 0) = 0.0#
        steelIn(3, 29, 1) = 0.0#
        steelIn(3, 30, 0) = 0.0#
        steelIn(3, 30, 1) = 0.0#
        ' Row 4 is STD. Sizes 0 to 16 repeat row 2, and every size from 17 on has a 0.375 wall.
        steelIn(4, 0, 0) = 0.068
        steelIn(4, 0, 1) = 0.2447
        steelIn(4, 1, 0) = 0.088
        steelIn(4, 1, 1) = 0.4248
        steelIn(4, 2, 0) = 0.091
        steelIn(4, 2, 1) = 0.5676
        steelIn(4, 3, 0) = 0.109
        steelIn(4, 3, 1) = 0.851
        steelIn(4, 4, 0) = 0.113
        steelIn(4, 4, 1) = 1.1308
        steelIn(4, 5, 0) = 0.133
        steelIn(4, 5, 1) = 1.679
        steelIn(4, 6, 0) = 0.14
        steelIn(4, 6, 1) = 2.2727
        steelIn(4, 7, 0) = 0.145
        steelIn(4, 7, 1) = 2.7178
        steelIn(4, 8, 0) = 0.154
        steelIn(4, 8, 1) = 3.6529
        steelIn(4, 9, 0) = 0.203
        steelIn(4, 9, 1) = 5.793
        steelIn(4, 10, 0) = 0.216
        steelIn(4, 10, 1) = 7.5758
        steelIn(4, 11, 0) = 0.226
        steelIn(4, 11, 1) = 9.1092
        steelIn(4, 12, 0) = 0.237
        steelIn(4, 12, 1) = 10.7903
        steelIn(4, 13, 0) = 0.258
        steelIn(4, 13, 1) = 14.6176
        steelIn(4, 14, 0) = 0.28
        steelIn(4, 14, 1) = 18.9741
        steelIn(4, 15, 0) = 0.322
        steelIn(4, 15, 1) = 28.5537
        steelIn(4, 16, 0) = 0.365
        steelIn(4, 16, 1) = 40.4828
        steelIn(4, 17, 0) = 0.375
        steelIn(4, 17, 1) = 49.5619
        steelIn(4, 18, 0) = 0.375
        steelIn(4, 18, 1) = 54.5681
        steelIn(4, 19, 0) = 0.375
        steelIn(4, 19, 1) = 62.5781
        steelIn(4, 20, 0) = 0.375
        steelIn(4, 20, 1) = 70.5881
        steelIn(4, 21, 0) = 0.375
        steelIn(4, 21, 1) = 78.5981
        steelIn(4, 22, 0) = 0.375
        steelIn(4, 22, 1) = 86.6081
        steelIn(4, 23, 0) = 0.375
        steelIn(4, 23, 1) = 94.6181
        steelIn(4, 24, 0) = 0.375
        steelIn(4, 24, 1) = 102.6281
        steelIn(4, 25, 0) = 0.375
        steelIn(4, 25, 1) = 110.6381
        steelIn(4, 26, 0) = 0.375
        steelIn(4, 26, 1) = 118.6481
        steelIn(4, 27, 0) = 0.375
        steelIn(4, 27, 1) = 126.6581
        steelIn(4, 28, 0) = 0.375
        steelIn(4, 28, 1) = 134.6681
        steelIn(4, 29, 0) = 0.375
        steelIn(4, 29, 1) = 142.6781
        steelIn(4, 30, 0) = 0.375
        steelIn(4, 30, 1) = 166.7081
        ' Row 5 is XS. Sizes 0 to 16 repeat row 3, and every size from 17 on has a 0.5 wall.
        steelIn(5, 0, 0) = 0.095
        steelIn(5, 0, 1) = 0.3145
        steelIn(5, 1, 0) = 0.119
        steelIn(5, 1, 1) = 0.5351
        steelIn(5, 2, 0) = 0.126
        steelIn(5, 2, 1) = 0.7388
        steelIn(5, 3, 0) = 0.147
        steelIn(5, 3, 1) = 1.088
        steelIn(5, 4, 0) = 0.154
        steelIn(5, 4, 1) = 1.4737
        steelIn(5, 5, 0) = 0.179
        steelIn(5, 5, 1) = 2.1717
        steelIn(5, 6, 0) = 0.191
        steelIn(5, 6, 1) = 2.9966
        steelIn(5, 7, 0) = 0.2
        steelIn(5, 7, 1) = 3.6312
        steelIn(5, 8, 0) = 0.218
        steelIn(5, 8, 1) = 5.022
        steelIn(5, 9, 0) = 0.276
        steelIn(5, 9, 1) = 7.661
        steelIn(5, 10, 0) = 0.3
        steelIn(5, 10, 1) = 10.2528
        steelIn(5, 11, 0) = 0.318
        steelIn(5, 11, 1) = 12.505
        steelIn(5, 12, 0) = 0.337
        steelIn(5, 12, 1) = 14.9833
        steelIn(5, 13, 0) = 0.375
        steelIn(5, 13, 1) = 20.7779
        steelIn(5, 14, 0) = 0.432
        steelIn(5, 14, 1) = 28.573
        steelIn(5, 15, 0) = 0.5
        steelIn(5, 15, 1) = 43.3875
        steelIn(5, 16, 0) = 0.5
        steelIn(5, 16, 1) = 54.735
        steelIn(5, 17, 0) = 0.5
        steelIn(5, 17, 1) = 65.415
        steelIn(5, 18, 0) = 0.5
        steelIn(5, 18, 1) = 72.09
        steelIn(5, 19, 0) = 0.5
        steelIn(5, 19, 1) = 82.77
        steelIn(5, 20, 0) = 0.5
        steelIn(5, 20, 1) = 93.45
        steelIn(5, 21, 0) = 0.5
        steelIn(5, 21, 1) = 104.13
        steelIn(5, 22, 0) = 0.5
        steelIn(5, 22, 1) = 114.81
        steelIn(5, 23, 0) = 0.5
        steelIn(5, 23, 1) = 125.49
        steelIn(5, 24, 0) = 0.5
        steelIn(5, 24, 1) = 136.17
        steelIn(5, 25, 0) = 0.5
        steelIn(5, 25, 1) = 146.85
        steelIn(5, 26, 0) = 0.5
        steelIn(5, 26, 1) = 157.53
        steelIn(5, 27, 0) = 0.5
        steelIn(5, 27, 1) = 168.21
        steelIn(5, 28, 0) = 0.5
        steelIn(5, 28, 1) = 178.89
        steelIn(5, 29, 0) = 0.5
        steelIn(5, 29, 1) = 189.57
        steelIn(5, 30, 0) = 0.5
        steelIn(5, 30, 1) = 221.61
        ' Row 6 is XXS. It has entries only for sizes 3 to 17, that is "1/2" to "12".
        steelIn(6, 0, 0) = 0.0#
        steelIn(6, 0, 1) = 0.0#
        steelIn(6, 1, 0) = 0.0#
        steelIn(6, 1, 1) = 0.0#
        steelIn(6, 2, 0) = 0.0#
        steelIn(6, 2, 1) = 0.0#
        steelIn(6, 3, 0) = 0.294
        steelIn(6, 3, 1) = 1.7144
        steelIn(6, 4, 0) = 0.308
        steelIn(6, 4, 1) = 2.4408
        steelIn(6, 5, 0) = 0.358
        steelIn(6, 5, 1) = 3.659
        steelIn(6, 6, 0) = 0.382
        steelIn(6, 6, 1) = 5.2139
        steelIn(6, 7, 0) = 0.4
        steelIn(6, 7, 1) = 6.408
        steelIn(6, 8, 0) = 0.436
        steelIn(6, 8, 1) = 9.0289
        steelIn(6, 9, 0) = 0.552
        steelIn(6, 9, 1) = 13.6949
        steelIn(6, 10, 0) = 0.6
        steelIn(6, 10, 1) = 18.5832
        steelIn(6, 11, 0) = 0.636
        steelIn(6, 11, 1) = 22.8499
        steelIn(6, 12, 0) = 0.674
        steelIn(6, 12, 1) = 27.5408
        steelIn(6, 13, 0) = 0.75
        steelIn(6, 13, 1) = 38.5521
        steelIn(6, 14, 0) = 0.864
        steelIn(6, 14, 1) = 53.1597
        steelIn(6, 15, 0) = 0.875
        steelIn(6, 15, 1) = 72.4238
        steelIn(6, 16, 0) = 1.0
        steelIn(6, 16, 1) = 104.13
        steelIn(6, 17, 0) = 1.0
        steelIn(6, 17, 1) = 125.49
        steelIn(6, 18, 0) = 0.0#
        steelIn(6, 18, 1) = 0.0#
        steelIn(6, 19, 0) = 0.0#
        steelIn(6, 19, 1) = 0.0#
        steelIn(6, 20, 0) = 0.0#
        steelIn(6, 20, 1) = 0.0#
        steelIn(6, 21, 0) = 0.0#
        steelIn(6, 21, 1) = 0.0#
        steelIn(6, 22, 0) = 0.0#
        steelIn(6, 22, 1) = 0.0#
        steelIn(6, 23, 0) = 0.0#
        steelIn(6, 23, 1) = 0.0#
        steelIn(6, 24, 0) = 0.0#
        steelIn(6, 24, 1) = 0.0#
        steelIn(6, 25, 0) = 0.0#
        steelIn(6, 25, 1) = 0.0#
        steelIn(6, 26, 0) = 0.0#
        steelIn(6, 26, 1) = 0.0#
        steelIn(6, 27, 0) = 0.0#
        steelIn(6, 27, 1) = 0.0#
        steelIn(6, 28, 0) = 0.0#
        steelIn(6, 28, 1) = 0.0#
        steelIn(6, 29, 0) = 0.0#
        steelIn(6, 29, 1) = 0.0#
        steelIn(6, 30, 0) = 0.0#
        steelIn(6, 30, 1) = 0.0#
        ' Row 7 is schedule 10. Size 30 ("42") is zero.
        steelIn(7, 0, 0) = 0.049
        steelIn(7, 0, 1) = 0.1863
        steelIn(7, 1, 0) = 0.065
        steelIn(7, 1, 1) = 0.3297
        steelIn(7, 2, 0) = 0.065
        steelIn(7, 2, 1) = 0.4235
        steelIn(7, 3, 0) = 0.083
        steelIn(7, 3, 1) = 0.671
        steelIn(7, 4, 0) = 0.083
        steelIn(7, 4, 1) = 0.8572
        steelIn(7, 5, 0) = 0.109
        steelIn(7, 5, 1) = 1.4039
        steelIn(7, 6, 0) = 0.109
        steelIn(7, 6, 1) = 1.8056
        steelIn(7, 7, 0) = 0.109
        steelIn(7, 7, 1) = 2.0849
        steelIn(7, 8, 0) = 0.109
        steelIn(7, 8, 1) = 2.6379
        steelIn(7, 9, 0) = 0.12
        steelIn(7, 9, 1) = 3.5308
        steelIn(7, 10, 0) = 0.12
        steelIn(7, 10, 1) = 4.3318
        steelIn(7, 11, 0) = 0.12
        steelIn(7, 11, 1) = 4.9726
        steelIn(7, 12, 0) = 0.12
        steelIn(7, 12, 1) = 5.6134
        steelIn(7, 13, 0) = 0.134
        steelIn(7, 13, 1) = 7.7696
        steelIn(7, 14, 0) = 0.134
        steelIn(7, 14, 1) = 9.2894
        steelIn(7, 15, 0) = 0.148
        steelIn(7, 15, 1) = 13.3991
        steelIn(7, 16, 0) = 0.165
        steelIn(7, 16, 1) = 18.6529
        steelIn(7, 17, 0) = 0.18
        steelIn(7, 17, 1) = 24.1646
        steelIn(7, 18, 0) = 0.188
        steelIn(7, 18, 1) = 27.7323
        steelIn(7, 19, 0) = 0.188
        steelIn(7, 19, 1) = 31.748
        steelIn(7, 20, 0) = 0.188
        steelIn(7, 20, 1) = 35.7636
        steelIn(7, 21, 0) = 0.218
        steelIn(7, 21, 1) = 46.0572
        steelIn(7, 22, 0) = 0.218
        steelIn(7, 22, 1) = 50.7137
        steelIn(7, 23, 0) = 0.25
        steelIn(7, 23, 1) = 63.4125
        steelIn(7, 24, 0) = 0.312
        steelIn(7, 24, 1) = 85.5965
        steelIn(7, 25, 0) = 0.312
        steelIn(7, 25, 1) = 92.2608
        steelIn(7, 26, 0) = 0.312
        steelIn(7, 26, 1) = 98.9252
        steelIn(7, 27, 0) = 0.312
        steelIn(7, 27, 1) = 105.5895
        steelIn(7, 28, 0) = 0.312
        steelIn(7, 28, 1) = 112.2538
        steelIn(7, 29, 0) = 0.312
        steelIn(7, 29, 1) = 118.9181
        steelIn(7, 30, 0) = 0.0#
        steelIn(7, 30, 1) = 0.0#
        ' Row 8 is schedule 20. Its first nonzero entry is size 15 ("8").
        steelIn(8, 0, 0) = 0.0#
        steelIn(8, 0, 1) = 0.0#
        steelIn(8, 1, 0) = 0.0#
        steelIn(8, 1, 1) = 0.0#
        steelIn(8, 2, 0) = 0.0#
        steelIn(8, 2, 1) = 0.0#
        steelIn(8, 3, 0) = 0.0#
        steelIn(8, 3, 1) = 0.0#
        steelIn(8, 4, 0) = 0.0#
        steelIn(8, 4, 1) = 0.0#
        steelIn(8, 5, 0) = 0.0#
        steelIn(8, 5, 1) = 0.0#
        steelIn(8, 6, 0) = 0.0#
        steelIn(8, 6, 1) = 0.0#
        steelIn(8, 7, 0) = 0.0#
        steelIn(8, 7, 1) = 0.0#
        steelIn(8, 8, 0) = 0.0#
        steelIn(8, 8, 1) = 0.0#
        steelIn(8, 9, 0) = 0.0#
        steelIn(8, 9, 1) = 0.0#
        steelIn(8, 10, 0) = 0.0#
        steelIn(8, 10, 1) = 0.0#
        steelIn(8, 11, 0) = 0.0#
        steelIn(8, 11, 1) = 0.0#
        steelIn(8, 12, 0) = 0.0#
        steelIn(8, 12, 1) = 0.0#
        steelIn(8, 13, 0) = 0.0#
        steelIn(8, 13, 1) = 0.0#
        steelIn(8, 14, 0) = 0.0#
        steelIn(8, 14, 1) = 0.0#
        steelIn(8, 15, 0) = 0.25
        steelIn(8, 15, 1) = 22.3613
        steelIn(8, 16, 0) = 0.25
        steelIn(8, 16, 1) = 28.035
        steelIn(8, 17, 0) = 0.25
        steelIn(8, 17, 1) = 33.375
        steelIn(8, 18, 0) = 0.312
        steelIn(8, 18, 1) = 45.6106
        steelIn(8, 19, 0) = 0.312
        steelIn(8, 19, 1) = 52.2749
        steelIn(8, 20, 0) = 0.312
        steelIn(8, 20, 1) = 58.9392
        steelIn(8, 21, 0) = 0.375
        steelIn(8, 21, 1) = 78.5981
        steelIn(8, 22, 0) = 0.375
        steelIn(8, 22, 1) = 86.6081
        steelIn(8, 23, 0) = 0.375
        steelIn(8, 23, 1) = 94.6181
        steelIn(8, 24, 0) = 0.5
        steelIn(8, 24, 1) = 136.17
        steelIn(8, 25, 0) = 0.5
        steelIn(8, 25, 1) = 146.85
        steelIn(8, 26, 0) = 0.5
        steelIn(8, 26, 1) = 157.53
        steelIn(8, 27, 0) = 0.5
        steelIn(8, 27, 1) = 168.21
        steelIn(8, 28, 0) = 0.5
        steelIn(8, 28, 1) = 178.89
        steelIn(8, 29, 0) = 0.5
        steelIn(8, 29, 1) = 189.57
        steelIn(8, 30, 0) = 0.5
        steelIn(8, 30, 1) = 221.61
        ' Row 9 is schedule 30. It starts at size 15, and size 24 ("26") is left zero.
        steelIn(9, 0, 0) = 0.0#
        steelIn(9, 0, 1) = 0.0#
        steelIn(9, 1, 0) = 0.0#
        steelIn(9, 1, 1) = 0.0#
        steelIn(9, 2, 0) = 0.0#
        steelIn(9, 2, 1) = 0.0#
        steelIn(9, 3, 0) = 0.0#
        steelIn(9, 3, 1) = 0.0#
        steelIn(9, 4, 0) = 0.0#
        steelIn(9, 4, 1) = 0.0#
        steelIn(9, 5, 0) = 0.0#
        steelIn(9, 5, 1) = 0.0#
        steelIn(9, 6, 0) = 0.0#
        steelIn(9, 6, 1) = 0.0#
        steelIn(9, 7, 0) = 0.0#
        steelIn(9, 7, 1) = 0.0#
        steelIn(9, 8, 0) = 0.0#
        steelIn(9, 8, 1) = 0.0#
        steelIn(9, 9, 0) = 0.0#
        steelIn(9, 9, 1) = 0.0#
        steelIn(9, 10, 0) = 0.0#
        steelIn(9, 10, 1) = 0.0#
        steelIn(9, 11, 0) = 0.0#
        steelIn(9, 11, 1) = 0.0#
        steelIn(9, 12, 0) = 0.0#
        steelIn(9, 12, 1) = 0.0#
        steelIn(9, 13, 0) = 0.0#
        steelIn(9, 13, 1) = 0.0#
        steelIn(9, 14, 0) = 0.0#
        steelIn(9, 14, 1) = 0.0#
        steelIn(9, 15, 0) = 0.277
        steelIn(9, 15, 1) = 24.6964
        steelIn(9, 16, 0) = 0.307
        steelIn(9, 16, 1) = 34.2401
        steelIn(9, 17, 0) = 0.33
        steelIn(9, 17, 1) = 43.773
        steelIn(9, 18, 0) = 0.375
        steelIn(9, 18, 1) = 54.5681
        steelIn(9, 19, 0) = 0.375
        steelIn(9, 19, 1) = 62.5781
        steelIn(9, 20, 0) = 0.438
        steelIn(9, 20, 1) = 82.1522
        steelIn(9, 21, 0) = 0.5
        steelIn(9, 21, 1) = 104.13
        steelIn(9, 22, 0) = 0.5
        steelIn(9, 22, 1) = 114.81
        steelIn(9, 23, 0) = 0.562
        steelIn(9, 23, 1) = 140.6786
        steelIn(9, 24, 0) = 0.0#
        steelIn(9, 24, 1) = 0.0#
        steelIn(9, 25, 0) = 0.625
        steelIn(9, 25, 1) = 182.7281
        steelIn(9, 26, 0) = 0.625
        steelIn(9, 26, 1) = 196.0781
        steelIn(9, 27, 0) = 0.625
        steelIn(9, 27, 1) = 209.4281
        steelIn(9, 28, 0) = 0.625
        steelIn(9, 28, 1) = 222.7781
        steelIn(9, 29, 0) = 0.625
        steelIn(9, 29, 1) = 236.1281
        steelIn(9, 30, 0) = 0.625
        steelIn(9, 30, 1) = 276.1781
        ' Row 10 is schedule 40, the default. Size 14 ("6") holds 0.28 and 18.9741, the thickness
        ' and weight behind the report for the initial selections. Sizes 22, 24 and 25 are zero.
        steelIn(10, 0, 0) = 0.068
        steelIn(10, 0, 1) = 0.2447
        steelIn(10, 1, 0) = 0.088
        steelIn(10, 1, 1) = 0.4248
        steelIn(10, 2, 0) = 0.091
        steelIn(10, 2, 1) = 0.5676
        steelIn(10, 3, 0) = 0.109
        steelIn(10, 3, 1) = 0.851
        steelIn(10, 4, 0) = 0.113
        steelIn(10, 4, 1) = 1.1308
        steelIn(10, 5, 0) = 0.133
        steelIn(10, 5, 1) = 1.679
        steelIn(10, 6, 0) = 0.14
        steelIn(10, 6, 1) = 2.2727
        steelIn(10, 7, 0) = 0.145
        steelIn(10, 7, 1) = 2.7178
        steelIn(10, 8, 0) = 0.154
        steelIn(10, 8, 1) = 3.6529
        steelIn(10, 9, 0) = 0.203
        steelIn(10, 9, 1) = 5.793
        steelIn(10, 10, 0) = 0.216
        steelIn(10, 10, 1) = 7.5758
        steelIn(10, 11, 0) = 0.226
        steelIn(10, 11, 1) = 9.1092
        steelIn(10, 12, 0) = 0.237
        steelIn(10, 12, 1) = 10.7903
        steelIn(10, 13, 0) = 0.258
        steelIn(10, 13, 1) = 14.6176
        steelIn(10, 14, 0) = 0.28
        steelIn(10, 14, 1) = 18.9741
        steelIn(10, 15, 0) = 0.322
        steelIn(10, 15, 1) = 28.5537
        steelIn(10, 16, 0) = 0.365
        steelIn(10, 16, 1) = 40.4828
        steelIn(10, 17, 0) = 0.406
        steelIn(10, 17, 1) = 53.5246
        steelIn(10, 18, 0) = 0.438
        steelIn(10, 18, 1) = 63.4409
        steelIn(10, 19, 0) = 0.5
        steelIn(10, 19, 1) = 82.77
        steelIn(10, 20, 0) = 0.562
        steelIn(10, 20, 1) = 104.6657
        steelIn(10, 21, 0) = 0.594
        steelIn(10, 21, 1) = 123.1101
        steelIn(10, 22, 0) = 0.0#
        steelIn(10, 22, 1) = 0.0#
        steelIn(10, 23, 0) = 0.688
        steelIn(10, 23, 1) = 171.2929
        steelIn(10, 24, 0) = 0.0#
        steelIn(10, 24, 1) = 0.0#
        steelIn(10, 25, 0) = 0.0#
        steelIn(10, 25, 1) = 0.0#
        steelIn(10, 26, 0) = 0.75
        steelIn(10, 26, 1) = 234.2925
        steelIn(10, 27, 0) = 0.688
        steelIn(10, 27, 1) = 230.0756
        steelIn(10, 28, 0) = 0.688
        steelIn(10, 28, 1) = 244.7713
        steelIn(10, 29, 0) = 0.75
        steelIn(10, 29, 1) = 282.3525
        steelIn(10, 30, 0) = 0.75
        steelIn(10, 30, 1) = 330.4125
        ' Row 11 is schedule 60, with entries for sizes 15 to 23 only.
        steelIn(11, 0, 0) = 0.0#
        steelIn(11, 0, 1) = 0.0#
        steelIn(11, 1, 0) = 0.0#
        steelIn(11, 1, 1) = 0.0#
        steelIn(11, 2, 0) = 0.0#
        steelIn(11, 2, 1) = 0.0#
        steelIn(11, 3, 0) = 0.0#
        steelIn(11, 3, 1) = 0.0#
        steelIn(11, 4, 0) = 0.0#
        steelIn(11, 4, 1) = 0.0#
        steelIn(11, 5, 0) = 0.0#
        steelIn(11, 5, 1) = 0.0#
        steelIn(11, 6, 0) = 0.0#
        steelIn(11, 6, 1) = 0.0#
        steelIn(11, 7, 0) = 0.0#
        steelIn(11, 7, 1) = 0.0#
        steelIn(11, 8, 0) = 0.0#
        steelIn(11, 8, 1) = 0.0#
        steelIn(11, 9, 0) = 0.0#
        steelIn(11, 9, 1) = 0.0#
        steelIn(11, 10, 0) = 0.0#
        steelIn(11, 10, 1) = 0.0#
        steelIn(11, 11, 0) = 0.0#
        steelIn(11, 11, 1) = 0.0#
        steelIn(11, 12, 0) = 0.0#
        steelIn(11, 12, 1) = 0.0#
        steelIn(11, 13, 0) = 0.0#
        steelIn(11, 13, 1) = 0.0#
        steelIn(11, 14, 0) = 0.0#
        steelIn(11, 14, 1) = 0.0#
        steelIn(11, 15, 0) = 0.406
        steelIn(11, 15, 1) = 35.6382
        steelIn(11, 16, 0) = 0.5
        steelIn(11, 16, 1) = 54.735
        steelIn(11, 17, 0) = 0.562
        steelIn(11, 17, 1) = 73.1543
        steelIn(11, 18, 0) = 0.594
        steelIn(11, 18, 1) = 85.0466
        steelIn(11, 19, 0) = 0.656
        steelIn(11, 19, 1) = 107.5013
        steelIn(11, 20, 0) = 0.75
        steelIn(11, 20, 1) = 138.1725
        steelIn(11, 21, 0) = 0.812
        steelIn(11, 21, 1) = 166.4014
        steelIn(11, 22, 0) = 0.875
        steelIn(11, 22, 1) = 197.4131
        steelIn(11, 23, 0) = 0.969
        steelIn(11, 23, 1) = 238.346
        steelIn(11, 24, 0) = 0.0#
        steelIn(11, 24, 1) = 0.0#
        steelIn(11, 25, 0) = 0.0#
        steelIn(11, 25, 1) = 0.0#
        steelIn(11, 26, 0) = 0.0#
        steelIn(11, 26, 1) = 0.0#
        steelIn(11, 27, 0) = 0.0#
        steelIn(11, 27, 1) = 0.0#
        steelIn(11, 28, 0) = 0.0#
        steelIn(11, 28, 1) = 0.0#
        steelIn(11, 29, 0) = 0.0#
        steelIn(11, 29, 1) = 0.0#
        steelIn(11, 30, 0) = 0.0#
        steelIn(11, 30, 1) = 0.0#
        ' Row 12 is schedule 80. Sizes 0 to 16 repeat row 3, and the row continues to size 23.
        steelIn(12, 0, 0) = 0.095
        steelIn(12, 0, 1) = 0.3145
        steelIn(12, 1, 0) = 0.119
        steelIn(12, 1, 1) = 0.5351
        steelIn(12, 2, 0) = 0.126
        steelIn(12, 2, 1) = 0.7388
        steelIn(12, 3, 0) = 0.147
        steelIn(12, 3, 1) = 1.088
        steelIn(12, 4, 0) = 0.154
        steelIn(12, 4, 1) = 1.4737
        steelIn(12, 5, 0) = 0.179
        steelIn(12, 5, 1) = 2.1717
        steelIn(12, 6, 0) = 0.191
        steelIn(12, 6, 1) = 2.9966
        steelIn(12, 7, 0) = 0.2
        steelIn(12, 7, 1) = 3.6312
        steelIn(12, 8, 0) = 0.218
        steelIn(12, 8, 1) = 5.022
        steelIn(12, 9, 0) = 0.276
        steelIn(12, 9, 1) = 7.661
        steelIn(12, 10, 0) = 0.3
        steelIn(12, 10, 1) = 10.2528
        steelIn(12, 11, 0) = 0.318
        steelIn(12, 11, 1) = 12.505
        steelIn(12, 12, 0) = 0.337
        steelIn(12, 12, 1) = 14.9833
        steelIn(12, 13, 0) = 0.375
        steelIn(12, 13, 1) = 20.7779
        steelIn(12, 14, 0) = 0.432
        steelIn(12, 14, 1) = 28.573
        steelIn(12, 15, 0) = 0.5
        steelIn(12, 15, 1) = 43.3875
        steelIn(12, 16, 0) = 0.5
        steelIn(12, 16, 1) = 54.735
        steelIn(12, 17, 0) = 0.688
        steelIn(12, 17, 1) = 88.6296
        steelIn(12, 18, 0) = 0.75
        steelIn(12, 18, 1) = 106.1325
        steelIn(12, 19, 0) = 0.844
        steelIn(12, 19, 1) = 136.615
        steelIn(12, 20, 0) = 0.938
        steelIn(12, 20, 1) = 170.9244
        steelIn(12, 21, 0) = 1.031
        steelIn(12, 21, 1) = 208.8692
        steelIn(12, 22, 0) = 1.125
        steelIn(12, 22, 1) = 250.8131
        steelIn(12, 23, 0) = 1.219
        steelIn(12, 23, 1) = 296.584
        steelIn(12, 24, 0) = 0.0#
        steelIn(12, 24, 1) = 0.0#
        steelIn(12, 25, 0) = 0.0#
        steelIn(12, 25, 1) = 0.0#
        steelIn(12, 26, 0) = 0.0#
        steelIn(12, 26, 1) = 0.0#
        steelIn(12, 27, 0) = 0.0#
        steelIn(12, 27, 1) = 0.0#
        steelIn(12, 28, 0) = 0.0#
        steelIn(12, 28, 1) = 0.0#
        steelIn(12, 29, 0) = 0.0#
        steelIn(12, 29, 1) = 0.0#
        steelIn(12, 30, 0) = 0.0#
        steelIn(12, 30, 1) = 0.0#
        ' Row 13 is schedule 100, with entries for sizes 15 to 23 only.
        steelIn(13, 0, 0) = 0.0#
        steelIn(13, 0, 1) = 0.0#
        steelIn(13, 1, 0) = 0.0#
        steelIn(13, 1, 1) = 0.0#
        steelIn(13, 2, 0) = 0.0#
        steelIn(13, 2, 1) = 0.0#
        steelIn(13, 3, 0) = 0.0#
        steelIn(13, 3, 1) = 0.0#
        steelIn(13, 4, 0) = 0.0#
        steelIn(13, 4, 1) = 0.0#
        steelIn(13, 5, 0) = 0.0#
        steelIn(13, 5, 1) = 0.0#
        steelIn(13, 6, 0) = 0.0#
        steelIn(13, 6, 1) = 0.0#
        steelIn(13, 7, 0) = 0.0#
        steelIn(13, 7, 1) = 0.0#
        steelIn(13, 8, 0) = 0.0#
        steelIn(13, 8, 1) = 0.0#
        steelIn(13, 9, 0) = 0.0#
        steelIn(13, 9, 1) = 0.0#
        steelIn(13, 10, 0) = 0.0#
        steelIn(13, 10, 1) = 0.0#
        steelIn(13, 11, 0) = 0.0#
        steelIn(13, 11, 1) = 0.0#
        steelIn(13, 12, 0) = 0.0#
        steelIn(13, 12, 1) = 0.0#
        steelIn(13, 13, 0) = 0.0#
        steelIn(13, 13, 1) = 0.0#
        steelIn(13, 14, 0) = 0.0#
        steelIn(13, 14, 1) = 0.0#
        steelIn(13, 15, 0) = 0.594
        steelIn(13, 15, 1) = 50.948
        steelIn(13, 16, 0) = 0.719
        steelIn(13, 16, 1) = 77.0272
        steelIn(13, 17, 0) = 0.844
        steelIn(13, 17, 1) = 107.3197
        steelIn(13, 18, 0) = 0.938
        steelIn(13, 18, 1) = 130.853
        steelIn(13, 19, 0) = 1.031
        steelIn(13, 19, 1) = 164.8249
        steelIn(13, 20, 0) = 1.156
        steelIn(13, 20, 1) = 207.9574
        steelIn(13, 21, 0) = 1.281
        steelIn(13, 21, 1) = 256.0961
        steelIn(13, 22, 0) = 1.375
        steelIn(13, 22, 1) = 302.8781
        steelIn(13, 23, 0) = 1.531
        steelIn(13, 23, 1) = 367.3924
        steelIn(13, 24, 0) = 0.0#
        steelIn(13, 24, 1) = 0.0#
        steelIn(13, 25, 0) = 0.0#
        steelIn(13, 25, 1) = 0.0#
        steelIn(13, 26, 0) = 0.0#
        steelIn(13, 26, 1) = 0.0#
        steelIn(13, 27, 0) = 0.0#
        steelIn(13, 27, 1) = 0.0#
        steelIn(13, 28, 0) = 0.0#
        steelIn(13, 28, 1) = 0.0#
        steelIn(13, 29, 0) = 0.0#
        steelIn(13, 29, 1) = 0.0#
        steelIn(13, 30, 0) = 0.0#
        steelIn(13, 30, 1) = 0.0#
        ' Row 14 is schedule 120. It starts at size 12 ("4").
        steelIn(14, 0, 0) = 0.0#
        steelIn(14, 0, 1) = 0.0#
        steelIn(14, 1, 0) = 0.0#
        steelIn(14, 1, 1) = 0.0#
        steelIn(14, 2, 0) = 0.0#
        steelIn(14, 2, 1) = 0.0#
        steelIn(14, 3, 0) = 0.0#
        steelIn(14, 3, 1) = 0.0#
        steelIn(14, 4, 0) = 0.0#
        steelIn(14, 4, 1) = 0.0#
        steelIn(14, 5, 0) = 0.0#
        steelIn(14, 5, 1) = 0.0#
        steelIn(14, 6, 0) = 0.0#
        steelIn(14, 6, 1) = 0.0#
        steelIn(14, 7, 0) = 0.0#
        steelIn(14, 7, 1) = 0.0#
        steelIn(14, 8, 0) = 0.0#
        steelIn(14, 8, 1) = 0.0#
        steelIn(14, 9, 0) = 0.0#
        steelIn(14, 9, 1) = 0.0#
        steelIn(14, 10, 0) = 0.0#
        steelIn(14, 10, 1) = 0.0#
        steelIn(14, 11, 0) = 0.0#
        steelIn(14, 11, 1) = 0.0#
        steelIn(14, 12, 0) = 0.438
        steelIn(14, 12, 1) = 19.0014
        steelIn(14, 13, 0) = 0.5
        steelIn(14, 13, 1) = 27.0364
        steelIn(14, 14, 0) = 0.562
        steelIn(14, 14, 1) = 36.3911
        steelIn(14, 15, 0) = 0.719
        steelIn(14, 15, 1) = 60.7095
        steelIn(14, 16, 0) = 0.844
        steelIn(14, 16, 1) = 89.2919
        steelIn(14, 17, 0) = 1.0
        steelIn(14, 17, 1) = 125.49
        steelIn(14, 18, 0) = 1.094
        steelIn(14, 18, 1) = 150.7927
        steelIn(14, 19, 0) = 1.219
        steelIn(14, 19, 1) = 192.4327
        steelIn(14, 20, 0) = 1.375
        steelIn(14, 20, 1) = 244.1381
        steelIn(14, 21, 0) = 1.5
        steelIn(14, 21, 1) = 296.37
        steelIn(14, 22, 0) = 1.625
        steelIn(14, 22, 1) = 353.6081
        steelIn(14, 23, 0) = 1.812
        steelIn(14, 23, 1) = 429.3857
        steelIn(14, 24, 0) = 0.0#
        steelIn(14, 24, 1) = 0.0#
        steelIn(14, 25, 0) = 0.0#
        steelIn(14, 25, 1) = 0.0#
        steelIn(14, 26, 0) = 0.0#
        steelIn(14, 26, 1) = 0.0#
        steelIn(14, 27, 0) = 0.0#
        steelIn(14, 27, 1) = 0.0#
        steelIn(14, 28, 0) = 0.0#
        steelIn(14, 28, 1) = 0.0#
        steelIn(14, 29, 0) = 0.0#
        steelIn(14, 29, 1) = 0.0#
        steelIn(14, 30, 0) = 0.0#
        steelIn(14, 30, 1) = 0.0#
        ' Row 15 is schedule 140, with entries for sizes 15 to 23.
        steelIn(15, 0, 0) = 0.0#
        steelIn(15, 0, 1) = 0.0#
        steelIn(15, 1, 0) = 0.0#
        steelIn(15, 1, 1) = 0.0#
        steelIn(15, 2, 0) = 0.0#
        steelIn(15, 2, 1) = 0.0#
        steelIn(15, 3, 0) = 0.0#
        steelIn(15, 3, 1) = 0.0#
        steelIn(15, 4, 0) = 0.0#
        steelIn(15, 4, 1) = 0.0#
        steelIn(15, 5, 0) = 0.0#
        steelIn(15, 5, 1) = 0.0#
        steelIn(15, 6, 0) = 0.0#
        steelIn(15, 6, 1) = 0.0#
        steelIn(15, 7, 0) = 0.0#
        steelIn(15, 7, 1) = 0.0#
        steelIn(15, 8, 0) = 0.0#
        steelIn(15, 8, 1) = 0.0#
        steelIn(15, 9, 0) = 0.0#
        steelIn(15, 9, 1) = 0.0#
        steelIn(15, 10, 0) = 0.0#
        steelIn(15, 10, 1) = 0.0#
        steelIn(15, 11, 0) = 0.0#
        steelIn(15, 11, 1) = 0.0#
        steelIn(15, 12, 0) = 0.0#
        steelIn(15, 12, 1) = 0.0#
        steelIn(15, 13, 0) = 0.0#
        steelIn(15, 13, 1) = 0.0#
        steelIn(15, 14, 0) = 0.0#
        steelIn(15, 14, 1) = 0.0#
        steelIn(15, 15, 0) = 0.812
        steelIn(15, 15, 1) = 67.7556
        steelIn(15, 16, 0) = 1.0
        steelIn(15, 16, 1) = 104.13
        steelIn(15, 17, 0) = 1.125
        steelIn(15, 17, 1) = 139.6744
        steelIn(15, 18, 0) = 1.25
        steelIn(15, 18, 1) = 170.2125
        steelIn(15, 19, 0) = 1.438
        steelIn(15, 19, 1) = 223.6409
        steelIn(15, 20, 0) = 1.562
        steelIn(15, 20, 1) = 274.2214
        steelIn(15, 21, 0) = 1.75
        steelIn(15, 21, 1) = 341.0925
        steelIn(15, 22, 0) = 1.875
        steelIn(15, 22, 1) = 403.0031
        steelIn(15, 23, 0) = 2.062
        steelIn(15, 23, 1) = 483.1222
        steelIn(15, 24, 0) = 0.0#
        steelIn(15, 24, 1) = 0.0#
        steelIn(15, 25, 0) = 0.0#
        steelIn(15, 25, 1) = 0.0#
        steelIn(15, 26, 0) = 0.0#
        steelIn(15, 26, 1) = 0.0#
        steelIn(15, 27, 0) = 0.0#
        steelIn(15, 27, 1) = 0.0#
        steelIn(15, 28, 0) = 0.0#
        steelIn(15, 28, 1) = 0.0#
        steelIn(15, 29, 0) = 0.0#
        steelIn(15, 29, 1) = 0.0#
        steelIn(15, 30, 0) = 0.0#
        steelIn(15, 30, 1) = 0.0#
        ' Row 16 is schedule 160, the last row filled. Size 11 ("3-1/2") is zero inside its
        ' otherwise filled range.
        steelIn(16, 0, 0) = 0.0#
        steelIn(16, 0, 1) = 0.0#
        steelIn(16, 1, 0) = 0.0#
        steelIn(16, 1, 1) = 0.0#
        steelIn(16, 2, 0) = 0.0#
        steelIn(16, 2, 1) = 0.0#
        steelIn(16, 3, 0) = 0.187
        steelIn(16, 3, 1) = 1.3041
        steelIn(16, 4, 0) = 0.219
        steelIn(16, 4, 1) = 1.9436
        steelIn(16, 5, 0) = 0.25
        steelIn(16, 5, 1) = 2.8436
        steelIn(16, 6, 0) = 0.25
        steelIn(16, 6, 1) = 3.7647
        steelIn(16, 7, 0) = 0.281
        steelIn(16, 7, 1) = 4.8587
        steelIn(16, 8, 0) = 0.344
        steelIn(16, 8, 1) = 7.4617
        steelIn(16, 9, 0) = 0.375
        steelIn(16, 9, 1) = 10.0125
        steelIn(16, 10, 0) = 0.438
        steelIn(16, 10, 1) = 14.3235
        steelIn(16, 11, 0) = 0.0#
        steelIn(16, 11, 1) = 0.0#
        steelIn(16, 12, 0) = 0.531
        steelIn(16, 12, 1) = 22.5085
        steelIn(16, 13, 0) = 0.625
        steelIn(16, 13, 1) = 32.9612
        steelIn(16, 14, 0) = 0.719
        steelIn(16, 14, 1) = 45.3517
        steelIn(16, 15, 0) = 0.906
        steelIn(16, 15, 1) = 74.6897
        steelIn(16, 16, 0) = 1.125
        steelIn(16, 16, 1) = 115.6444
        steelIn(16, 17, 0) = 1.312
        steelIn(16, 17, 1) = 160.2711
        steelIn(16, 18, 0) = 1.406
        steelIn(16, 18, 1) = 189.1125
        steelIn(16, 19, 0) = 1.594
        steelIn(16, 19, 1) = 245.2466
        steelIn(16, 20, 0) = 1.781
        steelIn(16, 20, 1) = 308.5029
        steelIn(16, 21, 0) = 1.969
        steelIn(16, 21, 1) = 379.1725
        steelIn(16, 22, 0) = 2.125
        steelIn(16, 22, 1) = 451.0631
        steelIn(16, 23, 0) = 2.344
        steelIn(16, 23, 1) = 542.1346
        steelIn(16, 24, 0) = 0.0#
        steelIn(16, 24, 1) = 0.0#
        steelIn(16, 25, 0) = 0.0#
        steelIn(16, 25, 1) = 0.0#
        steelIn(16, 26, 0) = 0.0#
        steelIn(16, 26, 1) = 0.0#
        steelIn(16, 27, 0) = 0.0#
        steelIn(16, 27, 1) = 0.0#
        steelIn(16, 28, 0) = 0.0#
        steelIn(16, 28, 1) = 0.0#
        steelIn(16, 29, 0) = 0.0#
        steelIn(16, 29, 1) = 0.0#
        steelIn(16, 30, 0) = 0.0#
        steelIn(16, 30, 1) = 0.0#
    End Sub

    ''' <summary>
    ''' Maps a schedule string to the table's first index, in the same order as scheduleCombo. A
    ''' string that matches no Case falls through and returns 0, the 5S row.
    ''' </summary>
    Private Function getFirstIndex(ByVal schedule As String) As Short
        Select Case schedule
            Case "5S"
                getFirstIndex = 0
            Case "10S"
                getFirstIndex = 1
            Case "40S"
                getFirstIndex = 2
            Case "80S"
                getFirstIndex = 3
            Case "STD"
                getFirstIndex = 4
            Case "XS"
                getFirstIndex = 5
            Case "XXS"
                getFirstIndex = 6
            Case "10"
                getFirstIndex = 7
            Case "20"
                getFirstIndex = 8
            Case "30"
                getFirstIndex = 9
            Case "40"
                getFirstIndex = 10
            Case "60"
                getFirstIndex = 11
            Case "80"
                getFirstIndex = 12
            Case "100"
                getFirstIndex = 13
            Case "120"
                getFirstIndex = 14
            Case "140"
                getFirstIndex = 15
            Case "160"
                getFirstIndex = 16
        End Select

    End Function

    ''' <summary>
    ''' Maps a nominal size string to the table's second index, in diaCombo order. Here "10" through
    ''' "42" are sizes, not the schedules with the same spelling in getFirstIndex. A string with no
    ''' match returns 0, the 1/8 slot.
    ''' </summary>
    Private Function getSecIndex(ByVal diameter As String) As Short
        Select Case diameter
            Case "1/8"
                getSecIndex = 0
            Case "1/4"
                getSecIndex = 1
            Case "3/8"
                getSecIndex = 2
            Case "1/2"
                getSecIndex = 3
            Case "3/4"
                getSecIndex = 4
            Case "1"
                getSecIndex = 5
            Case "1-1/4"
                getSecIndex = 6
            Case "1-1/2"
                getSecIndex = 7
            Case "2"
                getSecIndex = 8
            Case "2-1/2"
                getSecIndex = 9
            Case "3"
                getSecIndex = 10
            Case "3-1/2"
                getSecIndex = 11
            Case "4"
                getSecIndex = 12
            Case "5"
                getSecIndex = 13
            Case "6"
                getSecIndex = 14
            Case "8"
                getSecIndex = 15
            Case "10"
                getSecIndex = 16
            Case "12"
                getSecIndex = 17
            Case "14"
                getSecIndex = 18
            Case "16"
                getSecIndex = 19
            Case "18"
                getSecIndex = 20
            Case "20"
                getSecIndex = 21
            Case "22"
                getSecIndex = 22
            Case "24"
                getSecIndex = 23
            Case "26"
                getSecIndex = 24
            Case "28"
                getSecIndex = 25
            Case "30"
                getSecIndex = 26
            Case "32"
                getSecIndex = 27
            Case "34"
                getSecIndex = 28
            Case "36"
                getSecIndex = 29
            Case "42"
                getSecIndex = 30
        End Select

    End Function

    ''' <summary>
    ''' Every material Case reads field 0 from the same steel table, so the wall thickness depends
    ''' only on size and schedule. The material only decides whether any Case matches at all. An
    ''' unknown material returns 0, which the caller reports as a non-standard schedule.
    ''' </summary>
    Private Function getThickness(ByVal diameter As String, ByVal schedule As String, ByVal material As String) As Double
        Select Case material
            Case "Admiralty"
                getThickness = steel(getFirstIndex(schedule), getSecIndex(diameter), 0)
            Case "Aluminium"
                getThickness = steel(getFirstIndex(schedule), getSecIndex(diameter), 0)
            Case "Brass"
                getThickness = steel(getFirstIndex(schedule), getSecIndex(diameter), 0)
            Case "Cast Iron"
                getThickness = steel(getFirstIndex(schedule), getSecIndex(diameter), 0)
            Case "Copper"
                getThickness = steel(getFirstIndex(schedule), getSecIndex(diameter), 0)
            Case "Nickel"
                getThickness = steel(getFirstIndex(schedule), getSecIndex(diameter), 0)
            Case "Ferritic Stainless Steel"
                getThickness = steel(getFirstIndex(schedule), getSecIndex(diameter), 0)
            Case "Austenitic Stainless Steel"
                getThickness = steel(getFirstIndex(schedule), getSecIndex(diameter), 0)
            Case "Steel"
                getThickness = steel(getFirstIndex(schedule), getSecIndex(diameter), 0)
            Case "Titanium"
                getThickness = steel(getFirstIndex(schedule), getSecIndex(diameter), 0)
            Case "Wrought Iron"
                getThickness = steel(getFirstIndex(schedule), getSecIndex(diameter), 0)
        End Select

    End Function

    ''' <summary>
    ''' Reads field 1 of the steel table and multiplies it by a fixed factor for the material, while
    ''' Steel uses the table value as it is. For 6-inch schedule 40 the table gives 18.9741, so
    ''' Aluminium gives 18.9741 × 0.35 ≈ 6.641 and Copper ≈ 21.63. The result stays in lb per ft
    ''' until convWeight runs.
    ''' </summary>
    Private Function getWeight(ByVal diameter As String, ByVal schedule As String, ByVal material As String) As Double
        Select Case material
            Case "Admiralty"
                getWeight = steel(getFirstIndex(schedule), getSecIndex(diameter), 1) * 1.090001
            Case "Aluminium"
                getWeight = steel(getFirstIndex(schedule), getSecIndex(diameter), 1) * 0.35
            Case "Brass"
                getWeight = steel(getFirstIndex(schedule), getSecIndex(diameter), 1) * 1.12
            Case "Cast Iron"
                getWeight = steel(getFirstIndex(schedule), getSecIndex(diameter), 1) * 0.91
            Case "Copper"
                getWeight = steel(getFirstIndex(schedule), getSecIndex(diameter), 1) * 1.14
            Case "Nickel"
                getWeight = steel(getFirstIndex(schedule), getSecIndex(diameter), 1) * 1.13
            Case "Ferritic Stainless Steel"
                getWeight = steel(getFirstIndex(schedule), getSecIndex(diameter), 1) * 0.95
            Case "Austenitic Stainless Steel"
                getWeight = steel(getFirstIndex(schedule), getSecIndex(diameter), 1) * 1.02
            Case "Steel"
                getWeight = steel(getFirstIndex(schedule), getSecIndex(diameter), 1)
            Case "Titanium"
                getWeight = steel(getFirstIndex(schedule), getSecIndex(diameter), 1) * 0.58
            Case "Wrought Iron"
                getWeight = steel(getFirstIndex(schedule), getSecIndex(diameter), 1) * 0.98
        End Select

    End Function

    'Calculation procedures
    Private Function calInsideDia(ByVal outDia As Double, ByVal thick As Double) As Double
        ' Outside diameter minus two walls, in whatever single unit both arguments share. For
        ' 6-inch schedule 40 in inches: 6.625 − 2 × 0.28 = 6.065.
        calInsideDia = outDia - 2 * thick
    End Function

    Private Function calCS(ByVal inDia As Double) As Double
        ' Bore area, π r² with r half the inside diameter. An inside diameter of 6.065 in gives
        ' about 28.89 in².
        calCS = ((inDia / 2) ^ 2) * pi
    End Function

    Private Function calTrans(ByVal inDia As Double, ByVal outDia As Double) As Double
        ' Metal area of the wall ring, π/4 (D² − d²). With D = 6.625 and d = 6.065 this is π/4 ×
        ' 7.1064 ≈ 5.581 in².
        calTrans = (pi / 4) * ((outDia ^ 2) - (inDia ^ 2))
    End Function

    Private Function calInertia(ByVal inDia As Double, ByVal outDia As Double) As Double
        ' Second moment of area of the annulus, π/64 (D^4 − d^4). For 6.625 and 6.065, D^4 − d^4 ≈
        ' 573.31, so the result is about 28.14 in^4.
        calInertia = (pi / 64) * ((outDia ^ 4) - (inDia ^ 4))
    End Function

    Private Function calMod(ByVal inDia As Double, ByVal outDia As Double) As Double
        ' Section modulus, the inertia divided by D/2, written as π/(32 D) (D^4 − d^4). The same
        ' pipe gives about 8.496 in^3. With a zero outside diameter, such as from an unmatched
        ' length unit, the Double arithmetic yields NaN rather than raising an error.
        calMod = (pi / (32 * outDia)) * ((outDia ^ 4) - (inDia ^ 4))
    End Function

    Private Function calRadius(ByVal moment As Double, ByVal inDia As Double, ByVal outDia As Double) As Double
        calRadius = (((4 * moment) / (pi * ((outDia ^ 2) - (inDia ^ 2)))) ^ (1 / 2))
    End Function

    Private Function calOutSurfArea(ByVal outDia As Double) As Double
        ' Circumference, which is the outside surface area per unit length. calButton_Click passes
        ' inches, so the result is in² per in; π × 6.625 ≈ 20.81.
        calOutSurfArea = pi * outDia
    End Function

    Private Function calInSurfArea(ByVal inDia As Double) As Double
        ' Inside circumference, computed the same way. An inside diameter of 6.065 in gives about
        ' 19.05 in² per in.
        calInSurfArea = pi * inDia
    End Function

    'Conversion routines
    Private Function convLength(ByVal length As Double, ByVal unit As String) As Double
        ' Converts a length given in inches into the selected unit; "ft" multiplies by roughly
        ' 1/12. An unmatched unit returns 0, which then zeroes every length result and the derived
        ' areas.
        Select Case unit
            Case "ft"
                convLength = length * 0.0833333
            Case "in"
                convLength = length
            Case "m"
                convLength = length * 0.0254
            Case "cm"
                convLength = length * 2.54
            Case "mm"
                convLength = length * 25.4
        End Select
    End Function

    ''' <summary>
    ''' Converts a surface area per length from in² per in. The first Select sets the factor from
    ''' in² to the chosen area unit, and the second divides by the inch-to-length factor for the
    ''' denominator. For ft² per ft the factor is 0.00694443888889 / 0.0833333 ≈ 0.08333, so 20.81
    ''' in²/in becomes about 1.734 ft²/ft.
    ''' </summary>
    Private Function convSurfArea(ByVal area As Double, ByVal unit1 As String, ByVal unit2 As String) As Double
        ' Stays 0 if unit1 matches no Case, and the result is then 0 whatever unit2 is.
        Dim convFactor As Double

        Select Case unit1
            Case "ft^2"
                convFactor = 0.00694443888889
            Case "in^2"
                convFactor = 1
            Case "m^2"
                convFactor = 0.00064516
            Case "cm^2"
                convFactor = 6.4516
            Case "mm^2"
                convFactor = 645.16
        End Select

        ' Dividing by the length factor places the per-length unit in the denominator. An
        ' unmatched unit2 leaves the factor as unit1 set it, so the result stays per inch.
        Select Case unit2
            Case "ft"
                convFactor = convFactor / 0.0833333
            Case "in"
                convFactor = convFactor
            Case "m"
                convFactor = convFactor / 0.0254
            Case "cm"
                convFactor = convFactor / 2.54
        End Select
        convSurfArea = area * convFactor

    End Function

    ''' <summary>
    ''' Converts a weight from lb per ft. unit1 supplies the factor from pounds to the chosen mass
    ''' unit, and unit2 divides by the number of feet in the chosen length. For example, 18.9741
    ''' lb/ft in kg per m is 18.9741 × 0.4535924 / 0.3048 ≈ 28.24.
    ''' </summary>
    Private Function convWeight(ByVal weight As Double, ByVal unit1 As String, ByVal unit2 As String) As Double
        Dim convFactor As Double
        Select Case unit1
            Case "lb"
                convFactor = 1
            Case "Mg"
                ' Several names share a factor. "Mg", "metric ton", "tonne" and "t" all use
                ' 0.0004536. "US ton" and "short ton" use 0.0005, and "UK ton" and "long ton" use
                ' 0.0004464. An unmatched unit1 leaves the factor 0, and so the weight 0.
                convFactor = 0.0004536
            Case "kg"
                convFactor = 0.4535924
            Case "US ton"
                convFactor = 0.0005
            Case "UK ton"
                convFactor = 0.0004464
            Case "short ton"
                convFactor = 0.0005
            Case "long ton"
                convFactor = 0.0004464
            Case "metric ton"
                convFactor = 0.0004536
            Case "tonne"
                convFactor = 0.0004536
            Case "t"
                convFactor = 0.0004536
        End Select
        ' Per inch divides by 12 and per metre by 0.3048 because the base is per foot. An
        ' unmatched unit2 keeps the result per foot.
        Select Case unit2
            Case "ft"
                convFactor = convFactor
            Case "in"
                convFactor = convFactor / 12
            Case "m"
                convFactor = convFactor / 0.3048
            Case "cm"
                convFactor = convFactor / 30.48
        End Select
        convWeight = weight * convFactor

    End Function


    'Calculation button initialization

    Private Sub calButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles calButton.Click
        ' Click handler. It writes the three selections, then either shows the error form or fills
        ' every result label and shows the result form modally. Variables ending in Inches stay in
        ' inches for the surface-area path, and the others are in the propCombo unit.
        Dim inDia As Double
        Dim inertia As Double
        Dim outDiaInches As Double
        Dim outDia As Double
        Dim thick As Double
        Dim convThick As Double
        Dim inDiaInches As Double
        Dim inSurf As Double
        Dim outSurf As Double
        Dim weight As Double
 
        ' The selection labels are set before the thickness check, so the shared result form holds
        ' them even when the error path runs.
        resultForm.DefInstance.nomDiaRes.Text = diaCombo.Text & " in"
        resultForm.DefInstance.scheRes.Text = scheduleCombo.Text
        resultForm.DefInstance.matRes.Text = materialCombo.Text

        ' Thickness in inches taken straight from the table. It is 0 when the table has no entry
        ' or the material name was not matched.
        thick = getThickness(diaCombo.Text, scheduleCombo.Text, materialCombo.Text)

        ' A zero thickness stops the calculation here, before any conversion or formula runs.
        If thick = 0 Then
            errorForm.DefInstance.errorLabel.Text = "Schedule " & scheduleCombo.Text & _
            " is non-standard for " & diaCombo.Text & " inch pipe."
            ' Shown modally (style 1) with this form as owner, so this handler does not return
            ' until the error form is closed.
            VB6.ShowForm(errorForm.DefInstance, 1, Me)
        Else

            ' Conversion to inches
            Select Case diaCombo.Text
                ' These Case strings must match the diaCombo items exactly. outDiaInches gets the
                ' outside diameter for the nominal size; for example, "6" gives 6.625.
                ' A size that matches no case leaves it at 0.
                Case "1/8"
                    outDiaInches = 0.405
                Case "1/4"
                    outDiaInches = 0.54
                Case "3/8"
                    outDiaInches = 0.675
                Case "1/2"
                    outDiaInches = 0.84
                Case "3/4"
                    outDiaInches = 1.05
                Case "1"
                    outDiaInches = 1.315
                Case "1-1/4"
                    outDiaInches = 1.66
                Case "1-1/2"
                    outDiaInches = 1.9
                Case "2"
                    outDiaInches = 2.375
                Case "2-1/2"
                    outDiaInches = 2.875
                Case "3"
                    outDiaInches = 3.5
                Case "3-1/2"
                    outDiaInches = 4.0
                Case "4"
                    outDiaInches = 4.5
                Case "5"
                    outDiaInches = 5.563
                Case "6"
                    outDiaInches = 6.625
                Case "8"
                    outDiaInches = 8.625
                Case "10"
                    outDiaInches = 10.75
                Case "12"
                    outDiaInches = 12.75
                Case "14"
                    outDiaInches = 14.0
                Case "16"
                    outDiaInches = 16.0
                Case "18"
                    outDiaInches = 18.0
                Case "20"
                    outDiaInches = 20.0
                Case "22"
                    outDiaInches = 22.0
                Case "24"
                    outDiaInches = 24.0
                Case "26"
                    outDiaInches = 26.0
                Case "28"
                    outDiaInches = 28.0
                Case "30"
                    outDiaInches = 30.0
                Case "32"
                    outDiaInches = 32.0
                Case "34"
                    outDiaInches = 34.0
                Case "36"
                    outDiaInches = 36.0
                Case "42"
                    outDiaInches = 42.0
            End Select


            ' The outside diameter is converted once into the display unit. Every following
            ' length, area, modulus and inertia is computed in that unit, so each label's unit is
            ' built from propCombo.Text with ^2, ^3 or ^4 appended.
            outDia = convLength(outDiaInches, propCombo.Text)
            ' FormatNumber shows six digits after the decimal point.
            resultForm.DefInstance.outDiaRes.Text = FormatNumber(outDia, 6) & " " & propCombo.Text

            ' The thickness is converted with the same unit before the subtraction, so that
            ' calInsideDia does not mix inches with the display unit.
            convThick = convLength(thick, propCombo.Text)
            inDia = calInsideDia(outDia, convThick)
            resultForm.DefInstance.inDiaRes.Text = FormatNumber(inDia, 6) & " " & propCombo.Text
            resultForm.DefInstance.thickRes.Text = FormatNumber(convThick, 6) & " " & propCombo.Text
            ' The cross-section uses only the inside diameter, while the transverse (metal) area
            ' needs both diameters.
            resultForm.DefInstance.CSRes.Text = FormatNumber(calCS(inDia), 6) & " " & propCombo.Text & "^2"
            resultForm.DefInstance.transRes.Text = FormatNumber(calTrans(inDia, outDia), 6) & " " & propCombo.Text & "^2"

            ' The inertia is kept in a variable because calRadius takes it as its first argument.
            inertia = calInertia(inDia, outDia)
            resultForm.DefInstance.inertiaRes.Text = FormatNumber(inertia, 6) & " " & propCombo.Text & "^4"
            resultForm.DefInstance.modRes.Text = FormatNumber(calMod(inDia, outDia), 6) & " " & propCombo.Text & "^3"
            resultForm.DefInstance.radiusRes.Text = FormatNumber(calRadius(inertia, inDia, outDia), 6) & " " & propCombo.Text

            ' Surface area uses outDiaInches and thick in inches, not the converted lengths, because
            ' convSurfArea expects square inches per inch. Passing converted lengths would apply
            ' the unit change twice.
            outSurf = convSurfArea(calOutSurfArea(outDiaInches), areaCombo1.Text, areaCombo2.Text)
            ' The unit text is the area unit, a slash, then the length unit, matching the two
            ' conversions that convSurfArea applies.
            resultForm.DefInstance.outSurfRes.Text = FormatNumber(outSurf, 6) & " " & areaCombo1.Text & "/" & areaCombo2.Text

            ' The inside diameter is recomputed in inches for the surface-area path, separately
            ' from the converted inDia above.
            inDiaInches = calInsideDia(outDiaInches, thick)
            inSurf = convSurfArea(calInSurfArea(inDiaInches), areaCombo1.Text, areaCombo2.Text)
            resultForm.DefInstance.inSurfRes.Text = FormatNumber(inSurf, 6) & " " & areaCombo1.Text & "/" & areaCombo2.Text

            ' The weight comes from the table by name again, not from the computed metal area, and
            ' is then converted from lb per ft.
            weight = convWeight(getWeight(diaCombo.Text, scheduleCombo.Text, materialCombo.Text), weightCombo1.Text, weightCombo2.Text)
            resultForm.DefInstance.weightRes.Text = FormatNumber(weight, 6) & " " & weightCombo1.Text & "/" & weightCombo2.Text
            ' Reached only on the success path, after every result label has been set.
            VB6.ShowForm(resultForm.DefInstance, 1, Me)
        End If

    End Sub

    'Exit button initialization
    Private Sub exitButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles exitButton.Click
        ' Closing the form passed to Application.Run ends that message loop and so the
        ' application.
        Me.Close()
    End Sub

    'Reset button initialization
    Private Sub resetButton_Click() Handles resetButton.Click
        ' Restores the same indices that the _Init methods set. Changing a default there needs the
        ' same change here.
        diaCombo.SelectedIndex = 14
        scheduleCombo.SelectedIndex = 10
        materialCombo.SelectedIndex = 8
        propCombo.SelectedIndex = 1
        areaCombo1.SelectedIndex = 0
        areaCombo2.SelectedIndex = 0
        weightCombo1.SelectedIndex = 0
        weightCombo2.SelectedIndex = 0

    End Sub

    'Components/Form_Initialization
    Private Sub pipePropertyReport_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The combo boxes are filled before the form is first shown. Each _Init sets SelectedIndex
        ' only after adding its items, since the index must exist.
        diaCombo_Init()
        scheduleCombo_Init()
        materialCombo_Init()
        propCombo_Init()
        areaCombo1_Init()
        areaCombo2_Init()
        weightCombo1_Init()
        weightCombo2_Init()
        ' The table is filled here on Load, before the user can press calculate. Until this runs
        ' every slot is 0, and any lookup would report a non-standard schedule.
        steel_Init(steel)
    End Sub

    Private Sub aboutButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles aboutButton.Click
        ' Shows the form caption and the assembly version in an information box titled with the
        ' button's own text.
        MsgBox(Me.Text & " version " & My.Application.Info.Version.ToString(), MsgBoxStyle.Information, aboutButton.Text)
    End Sub
End Class
