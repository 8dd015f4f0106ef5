' Stands in for the AForge.NET video capture library (AForge.Video, AForge.Video.DirectShow) and the
' webcam it drives (FrmProdutoaddFoto): the device dialog lists one device, "Câmera (stand-in)",
' whose device makes 640x480 frames on a timer (a picture drawn from the clock and a frame counter)
' and hands each to NewFrame, as a camera would. Only the members WelroRen calls are here.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.AForge.Video

    Public Delegate Sub NewFrameEventHandler(ByVal sender As Object, ByVal eventArgs As NewFrameEventArgs)

    Public Class NewFrameEventArgs
        Inherits EventArgs
        Private ReadOnly _frame As Bitmap

        Public Sub New(ByVal frame As Bitmap)
            _frame = frame
        End Sub

        Public ReadOnly Property Frame As Bitmap
            Get
                Return _frame
            End Get
        End Property
    End Class

End Namespace

Namespace Global.AForge.Video.DirectShow

    Public Class VideoCapabilities
        Public ReadOnly Property FrameSize As Size

        Public Sub New(ByVal size As Size)
            FrameSize = size
        End Sub
    End Class

    Public Class VideoCaptureDevice
        Public Event NewFrame As Global.AForge.Video.NewFrameEventHandler
        Public Property VideoResolution As New VideoCapabilities(New Size(640, 480))
        Private WithEvents Relogio As New System.Windows.Forms.Timer With {.Interval = 100}
        Private quadro As Bitmap
        Private contador As Integer

        Public Sub Start()
            Relogio.Start()
        End Sub

        Public Sub [Stop]()
            Relogio.Stop()
        End Sub

        ' Draws the next frame into the device's own bitmap, which is reused for every frame.
        Private Sub Relogio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Relogio.Tick
            Dim tam = VideoResolution.FrameSize
            If quadro Is Nothing Then quadro = New Bitmap(tam.Width, tam.Height)
            contador += 1
            Using g = Graphics.FromImage(quadro), f As New Font(FontFamily.GenericSansSerif, 20)
                Dim tom = (contador * 4) Mod 256
                g.Clear(Color.FromArgb(40, tom \ 2, 255 - tom))
                g.FillEllipse(Brushes.Orange, (contador * 8) Mod tam.Width, tam.Height \ 3, 120, 120)
                g.DrawString("Câmera (stand-in)" & vbLf & Now.ToString("dd/MM/yyyy HH:mm:ss.f") & vbLf & "quadro " & contador, f, Brushes.White, 20, 20)
            End Using
            RaiseEvent NewFrame(Me, New Global.AForge.Video.NewFrameEventArgs(quadro))
        End Sub
    End Class

    Public Class VideoCaptureDeviceForm
        Inherits Form
        Private ReadOnly lista As New ListBox With {.Dock = DockStyle.Top, .Height = 80}
        Private _device As VideoCaptureDevice

        Public Sub New()
            Text = "Dispositivo de vídeo"
            ClientSize = New Size(320, 130)
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterParent
            lista.Items.Add("Câmera (stand-in)")
            lista.SelectedIndex = 0
            Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(150, 95)}
            Dim cancela As New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel, .Location = New Point(235, 95)}
            Controls.AddRange({lista, ok, cancela})
            AcceptButton = ok : CancelButton = cancela
        End Sub

        Public ReadOnly Property VideoDevice As VideoCaptureDevice
            Get
                If _device Is Nothing AndAlso DialogResult = DialogResult.OK Then _device = New VideoCaptureDevice()
                Return _device
            End Get
        End Property
    End Class

End Namespace
