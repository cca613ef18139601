' Stand-in for the Barcode control of IDAutomation.Windows.Forms.LinearBarCode, which no package
' registry serves. It draws real Code 128 bars for DataToEncode through ZXing.Net and saves them.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Imaging
Imports ZXing
Imports ZXing.OneD

Public Enum Symbologies
    Code128 = 3
End Enum

Public Enum Code128CharacterSets
    ModeB = 1
End Enum

Public Enum RotationAngles
    No_Rotation = 0
    None = 0
End Enum

Public Enum Resolutions
    Printer = 0
    Custom = 1
End Enum

Public Class Barcode
    Inherits Component

    Private bars As Bitmap

    Public Property DataToEncode As String
    Public Property SymbologyID As Symbologies
    Public Property Code128Set As Code128CharacterSets
    Public Property RotationAngle As RotationAngles
    Public Property Resolution As Resolutions
    Public Property ResolutionCustomDPI As Single

    ''' <summary>
    ''' Draws the bars again from the current properties; a custom resolution is stored in the
    ''' image as its DPI.
    ''' </summary>
    Public Sub RefreshImage()
        Dim writer As New BarcodeWriter With {
            .Format = BarcodeFormat.CODE_128,
            .Options = New Code128EncodingOptions With {.Height = 60, .Margin = 10, .ForceCodesetB = (Code128Set = Code128CharacterSets.ModeB)}}
        If bars IsNot Nothing Then bars.Dispose()
        bars = writer.Write(DataToEncode)
        If Resolution = Resolutions.Custom Then bars.SetResolution(ResolutionCustomDPI, ResolutionCustomDPI)
    End Sub

    Public Sub SaveImageAs(ByVal fileName As String, ByVal format As ImageFormat)
        ' Written through a managed stream, so the file lands where the program's own file calls
        ' look for it. Mono's GDI+ takes a backslash path literally (MONO_IOMAP maps only managed
        ' calls), so there the image is also written under that literal name, which the program's
        ' Image.FromFile reads.
        Using file As New IO.FileStream(fileName, IO.FileMode.Create)
            bars.Save(file, format)
        End Using
        If IO.Path.DirectorySeparatorChar = "/"c AndAlso fileName.Contains("\") Then bars.Save(fileName, format)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso bars IsNot Nothing Then bars.Dispose()
        MyBase.Dispose(disposing)
    End Sub

End Class
