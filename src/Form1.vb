' Plots a user-defined curve y = a·x^b + c·x^d + e·cos(f·x^g) + h·sin(i·x^j) + constante over the
' range typed in TxtXini and TxtXfin, with every coefficient read from a text box. Before drawing,
' a golden-section search finds the curve's maximum and minimum y, which set the vertical scale. A
' grid is drawn first, then the curve as short straight segments, with Graficar and all text boxes
' disabled until the curve is finished. After a plot, two timers hand off to each other to toggle
' Label4. The coefficients are randomized at load and whenever BtnGenCoef is clicked.
Imports System.Math
Public Class Form1

    ''' <summary>
    ''' Overwritten by NetFuncion from the coefficient boxes on every call, so their values always
    ''' match the boxes as of the last evaluation.
    ''' </summary>
    Public Shared a, b, c, d, e, f, g, h, i, j, k, m, constante As Single

    <System.STAThread()> Public Shared Sub main()
        Try
            ' Any exception that escapes the message loop is shown in a message box instead of
            ' ending the process without notice.
            System.Windows.Forms.Application.Run(New Form1())
        Catch ex As Exception
            MsgBox("Cuidado :: " & ex.Message)
        End Try
    End Sub

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    ''' <summary>
    ''' Rereads and converts all eleven boxes on each call, so an edit takes effect at the next
    ''' evaluation and blank or non-numeric text makes CSng throw. For example, a=1, b=2 and all
    ''' other boxes 0 give f(3) = 9.
    ''' </summary>
    Public Function NetFuncion(ByVal X As Double) As Double
        a = CSng(TextA.Text)
        b = CSng(TextB.Text)
        c = CSng(TextC.Text)
        d = CSng(TextD.Text)
        e = CSng(TextE.Text)
        f = CSng(TextF.Text)
        g = CSng(TextG.Text)
        h = CSng(TextH.Text)
        i = CSng(TextI.Text)
        j = CSng(TextJ.Text)
        constante = CSng(TextConstante.Text)

        ' devuelve f(x)
        ' ++++++++  MUDE A FUNÇÃO AQUI  ++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        Return (a * (X ^ b) + c * (X ^ d) + e * Cos((f * X ^ g)) + h * (Sin(i * (X ^ j)))) + constante

    End Function
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MsgBox("Gerador de Gráficos® - CopyRight®")
        ' With no control box there is no title-bar close button, so BtnSalir is the way out.
        Me.ControlBox = False
        PictureBox1.BackColor = SystemColors.ControlLight
        Me.WindowState = FormWindowState.Maximized
        PictureBox1.Location = New Point(Me.Location.X + 40, Me.Location.Y + 20)
        ' Leaves 200 pixels of client width and 130 of height for the buttons and boxes around the
        ' plot.
        PictureBox1.Size = New Size(Me.ClientSize.Width - 200, Me.ClientSize.Height - 130)
        ' Fills the coefficient boxes at load. Several are left blank in the designer, and blank
        ' boxes would fail to parse in NetFuncion. The handler is called directly because
        ' PerformClick does nothing while the form is not yet visible.
        BtnGenCoef_Click(BtnGenCoef, EventArgs.Empty)
    End Sub
    ''' <summary>
    ''' Draws the red axes through the picture box's centre and a grid every 10 pixels. Because it
    ''' draws through CreateGraphics rather than Paint, any repaint of the box erases it.
    ''' </summary>
    Public Sub Cuadricula()
        Using lienzo As Graphics = PictureBox1.CreateGraphics(), ejes As New Pen(Color.Red, 3), lineas As New Pen(SystemColors.Highlight, 1)
            lienzo.DrawLine(ejes, New PointF((PictureBox1.Width / 2), 0), New PointF((PictureBox1.Width / 2), PictureBox1.Height))
            lienzo.DrawLine(ejes, New PointF(0, (PictureBox1.Height / 2)), New PointF(PictureBox1.Width, (PictureBox1.Height / 2)))
            Dim i As Integer
            For i = 0 To PictureBox1.Height Step +10
                lienzo.DrawLine(lineas, New Point(0, i), New Point(PictureBox1.Width, i))
            Next i
            For i = 0 To PictureBox1.Width Step +10
                lienzo.DrawLine(lineas, New Point(i, 0), New Point(i, PictureBox1.Height))
            Next i
        End Using
    End Sub


    ' *****************************************************************************************************************

    Public Function CalculateMaxAndMin(ByVal modo As Integer) As Single
        'x1 = LIMITE INFERIOR Xini
        'x2 = LIMITE SUPERIOR Xfin
        'x3 = PONTO INTERIOR
        'x4 = PONTO INTERIOR
        '*******************************
        Dim x1, x2, x3, x4, L, EPS, longitud As Single
        EPS = 0.00001           'precisão de cálculo
        L = 0.618               'Razão Áurea

        x1 = CSng(TxtXini.Text)             'Extremo inicial
        x2 = CSng(TxtXfin.Text)             'Extremo Final estimado

        ' Interval width after one golden step: for x1=0 and x2=10 it is 0.382·10 = 3.82. If Xfin
        ' is not above Xini, the loop never runs and the result is f(0), because the return value
        ' starts at 0.
        longitud = (1 - L) * (x2 - x1)
        While EPS < longitud
            x3 = x1 + L * (x2 - x1)
            x4 = x2 - L * (x2 - x1)

            ' Multiplying by modo (1 or -1) lets one comparison find either the maximum or the
            ' minimum. With x1=0 and x2=10, it compares f(6.18) with f(3.82) and keeps the side
            ' that holds the better point.
            If (modo * NetFuncion(x3) > modo * NetFuncion(x4)) Then
                x1 = x4
                longitud = x2 - x3
                CalculateMaxAndMin = x3
            Else
                x2 = x3
                longitud = x3 - x4
                CalculateMaxAndMin = x4
            End If
        End While
        ' Returns the function's value at the last interior point, not that point's x.
        CalculateMaxAndMin = CSng(NetFuncion(CalculateMaxAndMin))
    End Function

    Public Function Maximo() As Single
        Maximo = CalculateMaxAndMin(1)
    End Function

    Public Function minimo() As Single
        minimo = CalculateMaxAndMin(-1)
    End Function


    ' *****************************************************************************************************************
    Public Sub GraficarFuncion()
        Cuadricula()
        'Nota: Todas las funciones matematicas son IEEE Estandar convirtiendo todo a Double.
        Dim paso As Single                  'Paso de progreso Barra de Progreso


        Dim x, y, conty As Object           'variables de objetos que no son explicitamente de Tipo como vocibles explicitas de tipo Object
        x = 0

        Dim t, contx As Single
        Dim xi, xf, xir, xfr, yi, yf, max, min As Single
        ' The pixel range starts at the box's location, so curve points are shifted by that offset
        ' and then corrected by the -40 and +10 below.
        xi = PictureBox1.Location.X
        xf = xi + PictureBox1.Size.Width
        yi = PictureBox1.Location.Y
        yf = yi + PictureBox1.Size.Height
        xir = CSng(TxtXini.Text)
        xfr = CSng(TxtXfin.Text)
        ' Both searches finish before drawing so that every point can be scaled against the same
        ' min and max.
        min = minimo()
        max = Maximo()
        ' DoEvents while drawing lets clicks and edits through, and NetFuncion rereads the boxes on
        ' each step, so Graficar and the boxes stay locked until the curve is drawn.
        BtnGraficar.Enabled = False
        For Each caja As Control In Controls
            If TypeOf caja Is TextBox Then caja.Enabled = False
        Next
        Application.DoEvents()

        ' The bar's Maximum is the range length converted to Integer, and aux advances by paso
        ' each step, so the bar fills once over the whole sweep.
        ProgressBar1.Maximum = (Math.Abs(xfr - xir))            'Preparando la barra de progreso
        Dim aux As Single
        aux = 0
        paso = 0.0001
        ' A step of 0.0001 means a range of 10 gives 100,000 segments, each costing two NetFuncion
        ' calls and a new Graphics object.
        For t = xir To xfr Step paso
            If aux <= (Math.Abs(xfr - xir)) Then
                Application.DoEvents()
                ProgressBar1.Value = aux
                aux = aux + paso
            End If
            x = t
            y = NetFuncion(x)
            ' Maps x linearly onto the box width, and squaring then taking the square root yields
            ' the absolute offset. For xir=0, xfr=10 and a width of 1000, x=2.5 lands 250 pixels
            ' from xi.
            contx = xi + (((((xf - xi) * (x - xir)) / (xfr - xir)) ^ 2) ^ 0.5)
            conty = yi + (((((yf - yi) * (y - min)) / (max - min)) ^ 2) ^ 0.5)
            ' Subtracting from Height flips the axis so that larger y is drawn higher. For min=-5,
            ' max=5 and a height of 500, y=0 lies 250 pixels up.
            Dim punto As New PointF(contx - 40, (PictureBox1.Height - conty) + 10)

            x = t + paso
            y = NetFuncion(t + paso)
            contx = xi + (((((xf - xi) * (x - xir)) / (xfr - xir)) ^ 2) ^ 0.5)
            conty = yi + (((((yf - yi) * (y - min)) / (max - min)) ^ 2) ^ 0.5)
            Dim puntoSiguiente As New PointF(contx - 40, (PictureBox1.Height - conty) + 10)

            Using lienzo As Graphics = PictureBox1.CreateGraphics(), lapiz As New Pen(Color.Green, 3)
                Try
                    lienzo.DrawLine(lapiz, punto, puntoSiguiente)
                Catch ex As Exception
                    ' A segment that fails to draw is replaced by a zero-length line, so the sweep
                    ' goes on.
                    lienzo.DrawLine(lapiz, 0, 0, 0, 0)
                End Try
            End Using
        Next
        For Each caja As Control In Controls
            If TypeOf caja Is TextBox Then caja.Enabled = True
        Next
        BtnGraficar.Enabled = True
        BtnLimpiar.Enabled = True
        ' Redraws the grid so that it lies over the finished curve.
        Cuadricula()

    End Sub

    Private Sub BtnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLimpiar.Click
        ' Invalidating forces a repaint, which wipes the curve and grid drawn through
        ' CreateGraphics.
        PictureBox1.Invalidate()        '--> Equivale a PictureBox1.Refresh()
        ProgressBar1.Value = 0
        Label4.Text = ""
        TextBox1.Text = ""
        TextBox2.Text = ""
        BtnGenCoef.Enabled = True
        BtnLimpiar.Enabled = True
        BtnSalir.Enabled = True
    End Sub

    Private Sub BtnGenCoef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGenCoef.Click
        Randomize()
        LabelTIEMPO.Visible = False
        Dim rnd As New Random()
        ' Random.Next excludes its upper bound, so each coefficient is an integer from -2 to 19.
        TextA.Text = CStr(rnd.Next(-2, 20))
        TextB.Text = CStr(rnd.Next(-2, 20))
        TextC.Text = CStr(rnd.Next(-2, 20))
        TextD.Text = CStr(rnd.Next(-2, 20))
        TextE.Text = CStr(rnd.Next(-2, 20))
        TextF.Text = CStr(rnd.Next(-2, 20))
        TextG.Text = CStr(rnd.Next(-2, 20))
        TextH.Text = CStr(rnd.Next(-2, 20))
        TextI.Text = CStr(rnd.Next(-2, 20))
        TextJ.Text = CStr(rnd.Next(-2, 20))
        TextConstante.Text = CStr(rnd.Next(-2, 20))
    End Sub

    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub BtnGraficar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGraficar.Click
        Label4.Visible = False
        Timer1.Enabled = False
        Timer2.Enabled = False
        BtnGenCoef.Enabled = False
        BtnLimpiar.Enabled = False
        BtnSalir.Enabled = False
        Dim Inicio, final As Date
        Inicio = Date.Now
        GraficarFuncion()
        final = Date.Now
        LabelTIEMPO.Visible = True
        ' DateDiff counts whole seconds, so a plot that takes less than a second shows 0.
        LabelTIEMPO.Text = "Tempo :: " + DateDiff(DateInterval.Second, Inicio, final).ToString & " Segundos."
        ' Maximo and minimo run the full golden-section searches again for these labels.
        TextBox1.Text = "MaximoY: " & Maximo()
        TextBox2.Text = "MinimoY: " & minimo()
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Timer1 hides Label4 and starts Timer2, which shows it and restarts Timer1. This cycle keeps
    ''' toggling the label until the next Graficar click stops both timers.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Label4.Visible = False
        Timer2.Enabled = True
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
        Label4.Visible = True
        Timer1.Enabled = True
    End Sub

End Class
