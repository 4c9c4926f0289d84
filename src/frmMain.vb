''' <summary>
''' Keeps a PCB trace-width calculator and an AWG wire calculator up to date as the user edits their
''' inputs. Every input handler recalculates its own section: the trace inputs call TraceWidth_Get,
''' which gets the required copper cross-section from A_internal and A_external, and the AWG inputs
''' call AWG_Calculate, which gets the diameter from AWG_Diameter. The fields conv and T0 are shared
''' by the AWG routines. Both calculators swallow any exception, so a bad or half-typed entry leaves
''' the previous results on screen.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' Millimetres per mil, used to turn the mil diameter from AWG_Diameter into millimetres.
    ''' </summary>
    Dim conv As Double = 0.0254
    ''' <summary>
    ''' Reference temperature in °C for the rho20 resistivities in AWG_Calculate.
    ''' </summary>
    Dim T0 As Double = 20
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName + " v" + Application.ProductVersion + " ::: almerex™"

        ' These indexes pick entries in the conversion arrays of TraceWidth_Get, so the combo item
        ' order must match those arrays. Changing an index raises SelectedIndexChanged, which
        ' recalculates straight away.
        cboThicknessUnit.SelectedIndex = 0
        cboTraceLengthUnit.SelectedIndex = 3
        cboTraceWidthUnit.SelectedIndex = 1

        cboAWGMetrial.SelectedIndex = 0

    End Sub
#Region "PCB Trace Width"
    Private Sub txtCurrent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCurrent.TextChanged
        TraceWidth_Get()
    End Sub

    Private Sub txtThickness_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtThickness.TextChanged
        TraceWidth_Get()
    End Sub

    Private Sub cboThicknessUnit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboThicknessUnit.SelectedIndexChanged
        TraceWidth_Get()
    End Sub

    Private Sub valTemperatureRise_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles valTemperatureRise.ValueChanged
        TraceWidth_Get()
    End Sub

    Private Sub valTemperatureAmbient_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles valTemperatureAmbient.ValueChanged
        TraceWidth_Get()
    End Sub

    Private Sub txtTraceLength_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTraceLength.TextChanged
        TraceWidth_Get()
    End Sub

    Private Sub cboTraceLengthUnit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTraceLengthUnit.SelectedIndexChanged
        TraceWidth_Get()
    End Sub

    Private Sub cboTraceWidthUnit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTraceWidthUnit.SelectedIndexChanged
        TraceWidth_Get()
    End Sub
    ''' <summary>
    ''' Converts every input to cm and gets the trace area in mils² from the empirical formula. It
    ''' converts that to cm², then divides by the copper thickness to get the width in the chosen
    ''' unit. Resistance is rho·L/A, corrected for temperature; voltage drop and power follow from
    ''' it. An unselected combo (index -1) or text that can't be parsed throws, and the Catch
    ''' ignores it.
    ''' </summary>
    Public Sub TraceWidth_Get()
        Try
            ' The thickness value is multiplied by its entry to give cm.
            Dim conv_Thickness() As Double = New Double() {0.0035, 0.00254, 0.1, 0.0001}  ' Thickness를 cm 단위로 변환
            ' The length is divided by its entry, so each entry is units per cm. With the default
            ' index 3, an entry of 50 becomes 50 / 10 = 5 cm.
            Dim conv_Length() As Double = New Double() {0.393701, 0.032808, 393.7008, 10, 10000, 1, 0.01}  ' Length를 cm 단위로 변환
            ' The area-over-thickness result in cm is divided by its entry. With the default index
            ' 1, 0.1 cm becomes 1 in the selected unit.
            Dim conv_Width() As Double = New Double() {0.00254, 0.1, 0.0001}  ' Width를 cm 단위로 변환

            ' CDbl throws on empty or non-numeric text, which skips every output update.
            Dim curA As Double = CDbl(txtCurrent.Text.Trim()) ' Amp.
            Dim curTr As Decimal = valTemperatureRise.Value ' 도
            Dim curThick As Double = CDbl(txtThickness.Text.Trim()) * conv_Thickness(cboThicknessUnit.SelectedIndex) ' cm
            Dim curTa As Decimal = valTemperatureAmbient.Value ' 도
            Dim curL As Double = CDbl(txtTraceLength.Text.Trim()) / conv_Length(cboTraceLengthUnit.SelectedIndex) '  cm

            Dim rho As Double = 0.0000017 ' Ω.cm
            Dim alpha As Double = 0.0039 ' 1/℃ Copper Temp Coefficient

            Dim area As Object
            Dim trace_width As Object
            Dim resistance As Object
            Dim voltage As Object
            Dim power As Object
            Dim area2 As Object
            Dim trace_width2 As Object
            '  Internal Layer
            area = A_internal(curA, curTr)
            '  Convert from mils^2 to cm^2 
            area = area * 2.54 * 2.54 / 1000000 ' cm^2
            '  Convert cm^2 to width in the selected unit
            trace_width = (area / curThick) / conv_Width(cboTraceWidthUnit.SelectedIndex) '  
            ' The conductor temperature is ambient plus rise; the resistance correction below is
            ' taken relative to 25 °C.
            Dim temp As Decimal = (1 * curTa + 1 * curTr) ' Surface Temperature
            '  Resistance
            resistance = (rho * curL / area) * (1 + alpha * (temp - 25)) ' Ω
            '  Voltage
            voltage = resistance * curA ' V
            '  Power
            power = curA * curA * resistance ' W

            ' External Layer
            area2 = A_external(curA, curTr)
            '  Convert from mils^2 to cm^2
            area2 = area2 * 2.54 * 2.54 / 1000000 ' cm^2
            '  Convert cm^2 to width in the selected unit
            trace_width2 = (area2 / curThick) / conv_Width(cboTraceWidthUnit.SelectedIndex)
            '  Resistance
            Dim resistance2 = (rho * curL / area2) * (1 + alpha * (temp - 25)) ' Ω
            '  Voltage
            Dim voltage2 = resistance2 * curA ' V
            '  Power
            Dim power2 = curA * curA * resistance2 ' W

            ' These implicit Double-to-String conversions format the values with the current
            ' culture.
            txtTraceWidthInternal.Text = trace_width
            txtTraceWidthExternal.Text = trace_width2
            txtResistanceInternal.Text = resistance
            txtResistanceExternal.Text = resistance2
            txtVoltageDropInternal.Text = voltage
            txtVoltageDropExternal.Text = voltage2
            txtPowerLossInternal.Text = power
            txtPowerLossExternal.Text = power2

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Solves I = K·ΔT^B·A^C for A in mils². For 1 A and a 10 °C rise: 10^0.44 ≈ 2.754, then 1 /
    ''' (0.048·2.754) ≈ 7.57, raised to 1/0.725 gives ≈ 16.3 mils². A zero rise makes the divisor 0
    ''' and the result Infinity rather than an exception. The constants are also shown on the form's
    ''' labels.
    ''' </summary>
    Public Function A_external(ByVal current As Double, ByVal rise As Double)
        Dim K As Double = 0.048
        Dim B As Double = 0.44
        Dim C As Double = 0.725
        Me.lblKE.Text = K
        Me.lblBE.Text = B
        Me.lblCE.Text = C
        Dim area As Object = (current / (K * rise ^ B)) ^ (1 / C)
        Return area
    End Function
    ''' <summary>
    ''' Same formula with half the K of A_external. Internal traces therefore need 2^(1/0.725) ≈ 2.6
    ''' times the area, e.g. about 42 mils² for 1 A and a 10 °C rise.
    ''' </summary>
    Public Function A_internal(ByVal current As Double, ByVal rise As Double)
        Dim K As Double = 0.024
        Dim B As Double = 0.44
        Dim C As Double = 0.725
        Me.lblKI.Text = K
        Me.lblBI.Text = B
        Me.lblCI.Text = C
        Dim area As Object = (current / (K * rise ^ B)) ^ (1 / C)
        Return area
    End Function
#End Region
#Region "AWG to Metric Parameter"
    ''' <summary>
    ''' Interpolates geometrically between 5 mils at gauge 36 and 460 mils at gauge -3, then scales
    ''' to mm. At AWG 36 the exponents are 1 and 0, giving 5 mils · 0.0254 = 0.127 mm.
    ''' </summary>
    Public Function AWG_Diameter(ByVal AWG As Double) As Double
        Dim d1 As Double = 5
        Dim d2 As Double = 460
        Dim n1 As Double = 36
        Dim n2 As Double = -3

        Return conv * (d1 ^ ((AWG - n2) / (n1 - n2)) * d2 ^ ((n1 - AWG) / (n1 - n2)))
    End Function
    Public Sub AWG_Calculate()
        Try
            Dim d As Double = 0.0 '         *        Wire Diameter [mm]
            Dim area As Double = 0.0 '      *        Wire area 
            Dim rho20 As Double = 0.0 '     *        specific resistance (20°C)
            Dim alpha As Double = 0.0 '     *        temperature coefficient
            Dim rho As Double = 0.0 '       *        specific resistance
            Dim R As Double = 0.0

            ' The resistivities are in Ω·m. Text matching none of these cases leaves rho20 and
            ' alpha at 0, so the resistance shows 0.
            Select Case cboAWGMetrial.Text
                Case "Copper"
                    rho20 = 0.0000000168
                    alpha = 0.0068
                Case "Silver"
                    rho20 = 0.0000000159
                    alpha = 0.0061
                Case "Aluminium"
                    rho20 = 0.0000000265
                    alpha = 0.00429
                Case "Tungsten"
                    rho20 = 0.000000056
                    alpha = 0.0045
                Case "Iron"
                    rho20 = 0.0000000971
                    alpha = 0.00651
                Case "Platinum"
                    rho20 = 0.000000106
                    alpha = 0.003927
                Case "Manganin"
                    rho20 = 0.000000482
                    alpha = 0.000002
                Case "Mercury"
                    rho20 = 0.00000098
                    alpha = 0.0009
                Case "Nichrome"
                    rho20 = 0.000001
                    alpha = 0.0004
            End Select

            d = AWG_Diameter(valAWG.Value)
            ' Cross-section in mm² from the diameter in mm.
            area = d * d * Math.PI / 4

            rho = rho20 * (1 + alpha * (valAWGTemp.Value - T0))
            ' Dividing the mm² area by 1,000,000 gives m², so R is in Ω per metre. For copper at
            ' AWG 36 and 20 °C: 1.68e-8 / 1.267e-8 ≈ 1.33 Ω/m.
            R = rho / (area / 1000000)
            txtAWGCopperDiameter.Text = d
            txtAWGCopperArea.Text = area
            txtAWGResistance.Text = R

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Each of the three AWG inputs recalculates the whole AWG section.
    ''' </summary>
    Private Sub valAWG_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles valAWG.ValueChanged
        AWG_Calculate()
    End Sub

    Private Sub valAWGTemp_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles valAWGTemp.ValueChanged
        AWG_Calculate()
    End Sub

    Private Sub cboAWGMetrial_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAWGMetrial.SelectedIndexChanged
        AWG_Calculate()
    End Sub    
#End Region
End Class
