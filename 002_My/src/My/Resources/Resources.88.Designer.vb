Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ARSDA.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property BLAST2GE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BLAST2GE", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fas2BlastDB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fas2BlastDB", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fas2FasPlus() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fas2FasPlus", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fastq2Fas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fastq2Fas", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fastq2MultFas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fastq2MultFas", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fastq2SeqGroup() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fastq2SeqGroup", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FastqBlastDb2GE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FastqBlastDb2GE", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FastqFas2GE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FastqFas2GE", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FastqInfo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FastqInfo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FastqPairedToFasPaired() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FastqPairedToFasPaired", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FastqToFastqPlus() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FastqToFastqPlus", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sra2Fas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sra2Fas", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sra2Fastq() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sra2Fastq", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sra2Info() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sra2Info", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SraFas2GE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SraFas2GE", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SraFas2GE1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SraFas2GE1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
