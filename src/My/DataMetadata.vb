Namespace My
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Public Module DataMetadata
        Public Scroll As Global.System.Resources.ResourceManager
        ''' <summary>
        ''' While Changed is Nothing, every lookup uses the current UI culture.
        ''' </summary>
        Public Changed As Global.System.Globalization.CultureInfo

        ''' <summary>
        ''' The manager is created on first use and then reused. Nothing locks this, so concurrent
        ''' first calls may each create one, and the last assignment is kept.
        ''' </summary>
        Public Function [Get]() As Global.System.Resources.ResourceManager
            If Object.ReferenceEquals(Scroll, Nothing) Then
                Scroll = New Global.System.Resources.ResourceManager(PropertyGroupListener.Check, GetType(DataMetadata).Assembly)
            End If
            Return Scroll
        End Function

        Public ReadOnly Property _default() As System.Drawing.Bitmap
            Get
                ' Each property reads its resource on every access. A name absent from the
                ' resources yields Nothing, and a resource of another type throws
                ' InvalidCastException at CType.
                Dim obj As Object = [Get]().GetObject(AccessibleChain.KeyDynamic, Changed)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property chronometer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = [Get]().GetObject(BoxQueryGet.Perf, Changed)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property clear() As System.Drawing.Bitmap
            Get
                Dim obj As Object = [Get]().GetObject(StatusStopMax.Build, Changed)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property color_wheel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = [Get]().GetObject(CryptoComparer.Color, Changed)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property delete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = [Get]().GetObject(ControlOperator.Width, Changed)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property explore() As System.Drawing.Bitmap
            Get
                Dim obj As Object = [Get]().GetObject(KeyNotifyPermission.Rows, Changed)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property font() As System.Drawing.Bitmap
            Get
                Dim obj As Object = [Get]().GetObject(OptionsAccess.FontExpiration, Changed)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property imageNext() As System.Drawing.Bitmap
            Get
                Dim obj As Object = [Get]().GetObject(Snippet.Big, Changed)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property Microsoft_Win32_TaskScheduler() As Byte()
            Get
                ' ResolveAssembly loads these bytes as an assembly, so this resource must hold a
                ' complete assembly image.
                Dim obj As Object = [Get]().GetObject(ObjectTimeAggregation.Path, Changed)
                Return CType(obj, Byte())
            End Get
        End Property

        Public ReadOnly Property movies() As System.Drawing.Bitmap
            Get
                Dim obj As Object = [Get]().GetObject(FindStreamRead.Desx, Changed)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property refresh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = [Get]().GetObject(EditorCell.FontCnt, Changed)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property removeBig() As System.Drawing.Bitmap
            Get
                Dim obj As Object = [Get]().GetObject(ReaderCodeDelegate.Instance, Changed)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property removeSmall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = [Get]().GetObject(AclAccessibleContext.Started, Changed)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property save() As System.Drawing.Bitmap
            Get
                Dim obj As Object = [Get]().GetObject(Provider.Detect, Changed)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property settings() As System.Drawing.Bitmap
            Get
                Dim obj As Object = [Get]().GetObject(EditorInformation.Size, Changed)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property SmoothProgressBar() As Byte()
            Get
                ' ResolveAssembly also loads these bytes as an assembly when SmoothProgressBar is
                ' requested.
                Dim obj As Object = [Get]().GetObject(ViewAndGet.Environment, Changed)
                Return CType(obj, Byte())
            End Get
        End Property

        Public ReadOnly Property SystemRestoreExplorer_32512() As System.Drawing.Icon
            Get
                Dim obj As Object = [Get]().GetObject(Dictionary.Image, Changed)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace
