' ########################################## //
'                                            //
'               AcrylicForm.vb               //
' ########################################## //

Option Strict On
Option Explicit On

Imports System.Runtime.InteropServices

Public Module AcrylicForm


    ' Method to enable acrylic
    Public Sub EnableAcrylic(window As IWin32Window, blurColor As Color)
        ' A null window is rejected before any native memory is pinned.
        If window Is Nothing Then
            Throw New ArgumentNullException("window")
        End If

        Dim policy As New AccentPolicy()
        policy.AccentState = ACCENT.ENABLE_ACRYLICBLURBEHIND
        ' The native call takes the channels packed as alpha, blue, green, red, which is a
        ' different order from Color.ToArgb.
        policy.GradientColor = ToAbgr(blurColor)

        Dim windowHandle As IntPtr = window.Handle

        Dim data As New WindowCompositionAttributeData()
        data.Attribute = WCA.ACCENT_POLICY
        ' The policy stays pinned until the native call has returned, so it can't move meanwhile.
        Dim pinned As GCHandle = GCHandle.Alloc(New AccentPolicy() {policy}, GCHandleType.Pinned)
        data.Data = pinned.AddrOfPinnedObject()
        ' This is the size of one AccentPolicy, and the pinned array's first element begins at
        ' exactly that layout.
        data.DataLength = Marshal.SizeOf(Of AccentPolicy)()

        ' Finally frees the pin even if the native call throws.
        Try
            SetWindowCompositionAttribute(windowHandle, data)
        Finally
            pinned.Free()
        End Try
    End Sub


    ''' <summary>
    ''' Sequential layout keeps the fields in declared order, matching the native structure the call
    ''' reads.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Private Structure WindowCompositionAttributeData
        Public Attribute As WCA
        Public Data As IntPtr
        Public DataLength As Integer
    End Structure

    <StructLayout(LayoutKind.Sequential)>
    Private Structure AccentPolicy
        Public AccentState As ACCENT
        ''' <summary>
        ''' Left at zero because only AccentState and GradientColor are set.
        ''' </summary>
        Public AccentFlags As UInteger
        Public GradientColor As UInteger
        Public AnimationId As UInteger
    End Structure

    Private Enum ACCENT
        DISABLED = 0
        ENABLE_GRADIENT = 1
        ENABLE_TRANSPARENTGRADIENT = 2
        ENABLE_BLURBEHIND = 3
        ENABLE_ACRYLICBLURBEHIND = 4
        INVALID_STATE = 5
    End Enum

    Private Enum WCA
        ACCENT_POLICY = 19
    End Enum

    <DllImport("user32.dll", EntryPoint:="SetWindowCompositionAttribute", SetLastError:=True)>
    Private Function SetWindowCompositionAttribute(ByVal hWnd As IntPtr, ByRef data As WindowCompositionAttributeData) As Integer
    End Function

    Private Function ToAbgr(color As Color) As UInteger
        ' Example: Color.FromArgb(128, 10, 20, 30) packs as 128<<24 Or 30<<16 Or 20<<8 Or 10 =
        ' &H801E140A.
        Return CUInt(color.A) << 24 Or CUInt(color.B) << 16 Or CUInt(color.G) << 8 Or CUInt(color.R)

    End Function

End Module ' EODC.
