Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property A_A_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_A_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property A_B_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_B_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property A_C_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_C_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property A_D_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_D_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property A_E_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_E_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property A_F_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_F_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property A_G_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_G_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property A_H_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_H_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property A_I_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_I_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property IxrirexLOGO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IxrirexLOGO", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B_A_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B_A_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B_B_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B_B_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B_C_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B_C_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B_D_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B_D_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B_E_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B_E_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B_F_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B_F_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B_G_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B_G_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B_H_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B_H_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B_I_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B_I_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C_A_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C_A_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C_B_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C_B_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C_C_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C_C_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C_D_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C_D_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C_E_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C_E_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C_F_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C_F_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C_G_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C_G_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C_H_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C_H_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C_I_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C_I_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D_A_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("D_A_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D_B_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("D_B_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D_C_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("D_C_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D_D_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("D_D_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D_D_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("D_D_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D_E_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("D_E_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D_E_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("D_E_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D_F_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("D_F_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D_F_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("D_F_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D_G_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("D_G_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D_G_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("D_G_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D_H_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("D_H_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D_H_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("D_H_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D_I_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("D_I_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D_I_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("D_I_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Deckblatt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Deckblatt", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property duoplus125() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("duoplus125", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E_A_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E_A_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E_B_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E_B_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E_C_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E_C_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E_D_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E_D_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E_D_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E_D_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E_E_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E_E_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E_E_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E_E_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E_F_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E_F_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E_F_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E_F_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E_G_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E_G_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E_G_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E_G_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E_H_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E_H_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E_H_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E_H_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E_I_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E_I_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E_I_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E_I_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property einstellschraube1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("einstellschraube1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property einstellschraubetumb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("einstellschraubetumb", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F_A_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F_A_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F_B_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F_B_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F_C_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F_C_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F_D_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F_D_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F_D_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F_D_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F_E_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F_E_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F_E_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F_E_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F_F_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F_F_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F_F_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F_F_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F_G_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F_G_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F_G_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F_G_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F_H_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F_H_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F_H_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F_H_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F_I_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F_I_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F_I_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F_I_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G_A_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G_A_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G_B_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G_B_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G_C_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G_C_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G_D_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G_D_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G_D_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G_D_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G_E_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G_E_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G_E_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G_E_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G_F_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G_F_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G_F_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G_F_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G_G_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G_G_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G_G_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G_G_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G_H_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G_H_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G_H_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G_H_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G_I_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G_I_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G_I_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G_I_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property H_A_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H_A_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property H_B_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H_B_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property H_C_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H_C_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property H_D_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H_D_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property H_D_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H_D_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property H_E_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H_E_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property H_E_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H_E_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property H_F_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H_F_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property H_F_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H_F_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property H_G_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H_G_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property H_G_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H_G_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property H_H_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H_H_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property H_H_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H_H_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property H_I_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H_I_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property H_I_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H_I_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property I_A_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I_A_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property I_B_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I_B_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property I_C_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I_C_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property I_D_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I_D_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property I_D_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I_D_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property I_E_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I_E_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property I_E_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I_E_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property I_F_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I_F_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property I_F_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I_F_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property I_G_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I_G_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property I_G_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I_G_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property I_H_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I_H_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property I_H_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I_H_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property I_I_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I_I_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property I_I_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I_I_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PelvalorGruppeLOGO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PelvalorGruppeLOGO", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
