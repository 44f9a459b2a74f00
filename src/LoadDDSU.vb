' Decodes the first frame of an image file with the Windows Imaging Component and returns it as a
' GDI+ Bitmap. Exported proxy functions of windowscodecs.dll stand in for COM method calls.
' LoadDDSX chains the steps: factory, decoder, frame, conversion to 32bpp BGRA, an in-memory WIC
' bitmap, a read lock, and a byte copy into a new Bitmap. Each step runs only if the one before
' returned S_OK. Every interface pointer is released as the nesting unwinds, so a failure at any
' depth frees what was already acquired and yields Nothing.
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

Public Class LoadDDSU

    ''' <summary>
    ''' Built once per instance from the user's Documents folder and ends with a separator, so a
    ''' file name can be appended directly.
    ''' </summary>
    Public ModCheck As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\FarmingStudio21\MCLoad\"

    ''' <summary>
    ''' Every native call below returns an HRESULT, and the loader goes on only when it equals this
    ''' value, so warnings as well as errors end the chain.
    ''' </summary>
    Private Const S_OK As Integer = 0
    ''' <summary>
    ''' Passed unchanged as the SDK version argument when the imaging factory is created.
    ''' </summary>
    Private Const WINCODEC_SDK_VERSION2 As Integer = &H237

    ''' <summary>
    ''' Passed as the desired access mask when the decoder is opened; only read access is used here.
    ''' </summary>
    Private Enum WICAccessOption
        GENERIC_READ = &H80000000
        GENERIC_WRITE = &H40000000
    End Enum

    Private Enum WICDecodeOptions
        WICDecodeMetadataCacheOnDemand = 0
        WICDecodeMetadataCacheOnLoad = 1
    End Enum

    Private Enum WICBitmapLockFlags
        WICBitmapLockRead = &H1
        WICBitmapLockWrite = &H2
    End Enum

    ''' <summary>
    ''' Sequential layout keeps the fields in the native order X, Y, Width, Height, because the
    ''' struct is passed by reference as the lock rectangle.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Private Structure WICRect

        Public X As Integer
        Public Y As Integer
        Public Width As Integer
        Public Height As Integer
    End Structure

    ''' <summary>
    ''' Each of these declarations binds a flat proxy export that takes the interface pointer as its
    ''' first argument and returns an HRESULT. Output interface pointers come back through ByRef
    ''' IntPtr parameters, which the caller must later release.
    ''' </summary>
    Private Declare Function CreateImagingFactory Lib "windowscodecs.dll" _
        Alias "WICCreateImagingFactory_Proxy" (
        <[In], MarshalAs(UnmanagedType.U4)> ByVal SDKVersion As Integer,
                             ByRef ppIImagingFactory As IntPtr) As Integer

    Private Declare Function CreateDecoderFromFilename Lib "windowscodecs.dll" _
        Alias "IWICImagingFactory_CreateDecoderFromFilename_Proxy" (
        <[In]> ByVal pFactory As IntPtr,
                 <[In], MarshalAs(UnmanagedType.LPWStr)> ByVal wzFilename As String,
                 <[In]> ByVal pguidVendor As IntPtr,
                 <[In]> ByVal dwDesiredAccess As WICAccessOption,
                 <[In]> ByVal metadataOptions As WICDecodeOptions,
                 ByRef ppIDecoder As IntPtr) As Integer

    Private Declare Function GetFrameCount Lib "windowscodecs.dll" _
        Alias "IWICBitmapDecoder_GetFrameCount_Proxy" (
                <[In]> ByVal pIWICDecoder As IntPtr,
                ByRef pCount As Integer) As Integer

    Private Declare Function GetFrame Lib "windowscodecs.dll" _
        Alias "IWICBitmapDecoder_GetFrame_Proxy" (
                <[In]> ByVal pIWICDecoder As IntPtr,
                <[In]> ByVal index As Integer,
                ByRef ppIBitmapFrame As IntPtr) As Integer

    Private Declare Function GetSize Lib "windowscodecs.dll" _
        Alias "IWICBitmapSource_GetSize_Proxy" (
                  <[In]> ByVal pIWICBitmapSource As IntPtr,
                  ByRef puiWidth As Integer,
                  ByRef puiHeight As Integer) As Integer

    Private Declare Function WicLockBits Lib "windowscodecs.dll" _
        Alias "IWICBitmap_Lock_Proxy" (
                <[In]> ByVal pIBitmap As IntPtr,
                <[In]> ByRef prcLock As WICRect,
                <[In]> ByVal lockFlags As WICBitmapLockFlags,
                ByRef ppILock As IntPtr) As Integer

    ''' <summary>
    ''' The size parameter receives the byte size of the whole locked buffer, not a single row's
    ''' pitch.
    ''' </summary>
    Private Declare Function GetDataPointer Lib "windowscodecs.dll" _
        Alias "IWICBitmapLock_GetDataPointer_STA_Proxy" (
                <[In]> ByVal pILock As IntPtr,
                ByRef pcbBufferSize As Integer,
                ByRef ppbData As IntPtr) As Integer

    Private Declare Function CreateFormatConverter Lib "windowscodecs.dll" _
        Alias "IWICImagingFactory_CreateFormatConverter_Proxy" (
                <[In]> ByVal pFactory As IntPtr,
                ByRef ppIFormatConverter As IntPtr) As Integer


    ''' <summary>
    ''' Target format for the converter, passed by reference to its initialisation.
    ''' </summary>
    Private GUID_WICPixelFormat32bppBGRA As New Guid("{6fddc324-4e03-4bfe-b185-3d77768dc90f}")

    ''' <summary>
    ''' None and Solid share the value 0, so either name passes the same option.
    ''' </summary>
    Private Enum WICBitmapDitherType
        WICBitmapDitherTypeNone = 0
        WICBitmapDitherTypeSolid = 0
        WICBitmapDitherTypeOrdered4x4 = &H1
        WICBitmapDitherTypeOrdered8x8 = &H2
        WICBitmapDitherTypeOrdered16x16 = &H3
        WICBitmapDitherTypeSpiral4x4 = &H4
        WICBitmapDitherTypeSpiral8x8 = &H5
        WICBitmapDitherTypeDualSpiral4x4 = &H6
        WICBitmapDitherTypeDualSpiral8x8 = &H7
        WICBitmapDitherTypeErrorDiffusion = &H8
    End Enum

    Private Enum WICBitmapPaletteType
        WICBitmapPaletteTypeCustom = 0
        WICBitmapPaletteTypeMedianCut = &H1
        WICBitmapPaletteTypeFixedBW = &H2
        WICBitmapPaletteTypeFixedHalftone8 = &H3
        WICBitmapPaletteTypeFixedHalftone27 = &H4
        WICBitmapPaletteTypeFixedHalftone64 = &H5
        WICBitmapPaletteTypeFixedHalftone125 = &H6
        WICBitmapPaletteTypeFixedHalftone216 = &H7
        WICBitmapPaletteTypeFixedWebPalette = WICBitmapPaletteTypeFixedHalftone216
        WICBitmapPaletteTypeFixedHalftone252 = &H8
        WICBitmapPaletteTypeFixedHalftone256 = &H9
        WICBitmapPaletteTypeFixedGray4 = &HA
        WICBitmapPaletteTypeFixedGray16 = &HB
        WICBitmapPaletteTypeFixedGray256 = &HC
    End Enum

    Private Declare Function InitializeFormatConverter Lib "windowscodecs.dll" _
        Alias "IWICFormatConverter_Initialize_Proxy" (
        <[In]> ByVal pIFormatConverter As IntPtr,
                <[In]> ByVal pISource As IntPtr,
                <[In]> ByRef dstFormat As Guid,
                <[In]> ByVal dither As WICBitmapDitherType,
                <[In]> ByVal pIPalette As IntPtr,
                <[In]> ByVal alphaThresholdPercent As Double,
                <[In]> ByVal paletteTranslate As WICBitmapPaletteType) As Integer

    Private Enum WICBitmapCreateCacheOption
        WICBitmapNoCache = &H0
        WICBitmapCacheOnDemand = &H1
        WICBitmapCacheOnLoad = &H2
    End Enum

    Private Declare Function CreateBitmapFromSource Lib "windowscodecs.dll" _
        Alias "IWICImagingFactory_CreateBitmapFromSource_Proxy" (
        <[In]> ByVal pFactory As IntPtr,
                <[In]> ByVal pIBitmapSource As IntPtr,
                <[In]> ByVal cacheOption As WICBitmapCreateCacheOption,
                <[In]> ByRef ppIBitmap As IntPtr) As Integer


    ''' <summary>
    ''' Returns a new 32bpp ARGB Bitmap holding the file's first frame, or Nothing if any step
    ''' fails; the caller owns the returned Bitmap.
    ''' </summary>
    Public Function LoadDDSX(DDSPath As String) As Bitmap
        Dim wICFilePath As String = DDSPath
        Dim iWidth As Integer = 0
        Dim iHeight As Integer = 0
        Dim cbStride As Integer = 0
        Dim iFrameCount As Integer = 0
        Dim rowPitch As Integer = 0
        Dim rect As New WICRect
        Dim pILock As IntPtr = IntPtr.Zero
        Dim pIBitmap As IntPtr = IntPtr.Zero
        Dim pIDecoder As IntPtr = IntPtr.Zero
        Dim pIFactory As IntPtr = IntPtr.Zero
        Dim pBFrame As IntPtr = IntPtr.Zero
        Dim pConverter As IntPtr = IntPtr.Zero
        Dim pData As IntPtr = IntPtr.Zero
        Dim bitmap1 As Bitmap = Nothing

        If CreateImagingFactory(WINCODEC_SDK_VERSION2, pIFactory) = S_OK Then
            If CreateDecoderFromFilename(pIFactory, wICFilePath, IntPtr.Zero,
                WICAccessOption.GENERIC_READ, WICDecodeOptions.WICDecodeMetadataCacheOnLoad, pIDecoder) = S_OK Then
                ' AndAlso short-circuits, so GetFrame is called only after a successful count
                ' greater than zero; a file with no frames falls straight through to releasing the
                ' decoder.
                If GetFrameCount(pIDecoder, iFrameCount) = S_OK AndAlso iFrameCount > 0 AndAlso GetFrame(pIDecoder, 0, pBFrame) = S_OK Then
                    If CreateFormatConverter(pIFactory, pConverter) = S_OK Then
                        ' Uses no dithering, no palette and a zero alpha threshold. The palette
                        ' type matters only for indexed targets, so it has no effect with a 32bpp
                        ' output format.
                        If InitializeFormatConverter(pConverter, pBFrame, GUID_WICPixelFormat32bppBGRA,
                            WICBitmapDitherType.WICBitmapDitherTypeNone,
                            IntPtr.Zero, 0.0, WICBitmapPaletteType.WICBitmapPaletteTypeMedianCut) = S_OK Then
                            ' A converter cannot be locked, so its output is copied into a WIC
                            ' bitmap. CacheOnLoad makes the conversion run now, which fills the
                            ' buffer that the lock below exposes.
                            If CreateBitmapFromSource(pIFactory, pConverter, WICBitmapCreateCacheOption.WICBitmapCacheOnLoad, pIBitmap) = S_OK Then
                                If GetSize(pIBitmap, iWidth, iHeight) = S_OK Then
                                    rect.X = 0
                                    rect.Y = 0
                                    rect.Width = iWidth
                                    rect.Height = iHeight
                                    ' The lock rectangle covers the whole image, so the locked
                                    ' buffer holds every row.
                                    If WicLockBits(pIBitmap, rect, WICBitmapLockFlags.WICBitmapLockRead, pILock) = S_OK Then
                                        ' rowPitch here holds the total buffer size. For example,
                                        ' a 4x2 image at 4 bytes per pixel with unpadded rows
                                        ' gives 32, so data gets indices 0 to 31 and all 32 bytes
                                        ' are copied.
                                        If GetDataPointer(pILock, rowPitch, pData) = S_OK Then
                                            Dim data(rowPitch - 1) As Byte
                                            Marshal.Copy(pData, data, 0, rowPitch)
                                            ' BGRA bytes in memory match the byte order of GDI+
                                            ' 32bpp ARGB, so the copy needs no per-pixel swizzle,
                                            ' provided both buffers use the same row stride. The
                                            ' lock is released before the Bitmap is returned so it
                                            ' can be drawn.
                                            bitmap1 = New Bitmap(iWidth, iHeight, PixelFormat.Format32bppArgb)
                                            Dim bdata As BitmapData = bitmap1.LockBits(New Rectangle(0, 0, iWidth, iHeight), ImageLockMode.WriteOnly, bitmap1.PixelFormat)
                                            Marshal.Copy(data, 0, bdata.Scan0, rowPitch)
                                            bitmap1.UnlockBits(bdata)
                                        End If
                                        ' Releases run innermost-first, mirroring the order of
                                        ' acquisition, and each one sits inside the branch where
                                        ' its pointer was actually obtained.
                                        Marshal.Release(pILock)
                                    End If
                                End If
                                Marshal.Release(pIBitmap)
                            End If
                        End If
                        Marshal.Release(pConverter)
                    End If
                    Marshal.Release(pBFrame)
                End If
                Marshal.Release(pIDecoder)
            End If
            Marshal.Release(pIFactory)
        End If
        ' Still Nothing when any native step failed, because only the innermost branch assigns it.
        Return bitmap1
    End Function
End Class
