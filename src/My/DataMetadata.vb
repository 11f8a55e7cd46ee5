Namespace My
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Public Module DataMetadata
        Public Manager As Global.System.Resources.ResourceManager
        ''' <summary>
        ''' While Culture is Nothing, every lookup uses the current UI culture.
        ''' </summary>
        Public Culture As Global.System.Globalization.CultureInfo

        ''' <summary>
        ''' The manager is created on first use and then reused. Nothing locks this, so concurrent
        ''' first calls may each create one, and the last assignment is kept.
        ''' </summary>
        Public Function ResourceManager() As Global.System.Resources.ResourceManager
            If Object.ReferenceEquals(Manager, Nothing) Then
                Manager = New Global.System.Resources.ResourceManager(PropertyGroupListener.Check, GetType(DataMetadata).Assembly)
            End If
            Return Manager
        End Function

        Public ReadOnly Property _default() As System.Drawing.Bitmap
            Get
                ' Each property reads its resource on every access. A name absent from the
                ' resources yields Nothing, and a resource of another type throws
                ' InvalidCastException at CType.
                Dim obj As Object = ResourceManager().GetObject(AccessibleChain.KeyDynamic, Culture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property chronometer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager().GetObject(BoxQueryGet.Perf, Culture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property clear() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager().GetObject(StatusStopMax.Build, Culture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property color_wheel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager().GetObject(CryptoComparer.Color, Culture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property delete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager().GetObject(ControlOperator.Width, Culture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property explore() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager().GetObject(KeyNotifyPermission.Rows, Culture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property font() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager().GetObject(OptionsAccess.FontExpiration, Culture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property imageNext() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager().GetObject(Snippet.Big, Culture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property Microsoft_Win32_TaskScheduler() As Byte()
            Get
                ' ResolveAssembly loads these bytes as an assembly, so this resource must hold a
                ' complete assembly image.
                Dim obj As Object = ResourceManager().GetObject(ObjectTimeAggregation.Path, Culture)
                Return CType(obj, Byte())
            End Get
        End Property

        Public ReadOnly Property movies() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager().GetObject(FindStreamRead.Desx, Culture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property refresh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager().GetObject(EditorCell.FontCnt, Culture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property removeBig() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager().GetObject(ReaderCodeDelegate.Instance, Culture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property removeSmall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager().GetObject(AclAccessibleContext.Started, Culture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property save() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager().GetObject(Provider.Detect, Culture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property settings() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager().GetObject(EditorInformation.Size, Culture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property SmoothProgressBar() As Byte()
            Get
                ' ResolveAssembly also loads these bytes as an assembly when SmoothProgressBar is
                ' requested.
                Dim obj As Object = ResourceManager().GetObject(ViewAndGet.Environment, Culture)
                Return CType(obj, Byte())
            End Get
        End Property

        Public ReadOnly Property SystemRestoreExplorer_32512() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager().GetObject(Dictionary.Image, Culture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace
