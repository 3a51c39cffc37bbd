Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property Credits() As String
            Get
                Return ResourceManager.GetString("Credits", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Disclaimer() As String
            Get
                Return ResourceManager.GetString("Disclaimer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTH_ELVONIA_30_2006_1() As String
            Get
                Return ResourceManager.GetString("OTH_ELVONIA_30_2006_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTH_ELVONIA_36_2012_1() As String
            Get
                Return ResourceManager.GetString("OTH_ELVONIA_36_2012_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_CM_ELVONIA_13_1976_3() As String
            Get
                Return ResourceManager.GetString("REC_CM_ELVONIA_13_1976_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_CM_ELVONIA_22_1997_1() As String
            Get
                Return ResourceManager.GetString("REC_CM_ELVONIA_22_1997_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_CM_ELVONIA_27_2002_1() As String
            Get
                Return ResourceManager.GetString("REC_CM_ELVONIA_27_2002_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_CM_ELVONIA_29_2005_1() As String
            Get
                Return ResourceManager.GetString("REC_CM_ELVONIA_29_2005_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_CM_ELVONIA_30_2006_1() As String
            Get
                Return ResourceManager.GetString("REC_CM_ELVONIA_30_2006_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_CM_ELVONIA_30_2006_2() As String
            Get
                Return ResourceManager.GetString("REC_CM_ELVONIA_30_2006_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_CM_ELVONIA_30_2006_3() As String
            Get
                Return ResourceManager.GetString("REC_CM_ELVONIA_30_2006_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_CM_ELVONIA_31_2007_1() As String
            Get
                Return ResourceManager.GetString("REC_CM_ELVONIA_31_2007_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_CM_ELVONIA_33_2009_1() As String
            Get
                Return ResourceManager.GetString("REC_CM_ELVONIA_33_2009_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_CM_ELVONIA_33_2009_2() As String
            Get
                Return ResourceManager.GetString("REC_CM_ELVONIA_33_2009_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_CM_ELVONIA_35_2011_2() As String
            Get
                Return ResourceManager.GetString("REC_CM_ELVONIA_35_2011_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_CM_ELVONIA_35_2011_3() As String
            Get
                Return ResourceManager.GetString("REC_CM_ELVONIA_35_2011_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_CM_ELVONIA_35_2011_4() As String
            Get
                Return ResourceManager.GetString("REC_CM_ELVONIA_35_2011_4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_CM_ELVONIA_35_2011_5() As String
            Get
                Return ResourceManager.GetString("REC_CM_ELVONIA_35_2011_5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_CM_ELVONIA_36_2012_1() As String
            Get
                Return ResourceManager.GetString("REC_CM_ELVONIA_36_2012_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_CM_ELVONIA_36_2012_2() As String
            Get
                Return ResourceManager.GetString("REC_CM_ELVONIA_36_2012_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_CM_ELVONIA_36_2012_3() As String
            Get
                Return ResourceManager.GetString("REC_CM_ELVONIA_36_2012_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_DIR_ELVONIA_33_2009_3() As String
            Get
                Return ResourceManager.GetString("REC_DIR_ELVONIA_33_2009_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_DIR_ELVONIA_33_2009_4() As String
            Get
                Return ResourceManager.GetString("REC_DIR_ELVONIA_33_2009_4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_DIR_ELVONIA_33_2009_5() As String
            Get
                Return ResourceManager.GetString("REC_DIR_ELVONIA_33_2009_5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_DIR_ELVONIA_35_2011_6() As String
            Get
                Return ResourceManager.GetString("REC_DIR_ELVONIA_35_2011_6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_26_2001_1() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_26_2001_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_29_2005_3_A_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_29_2005_3_A_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_29_2005_3_B_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_29_2005_3_B_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_29_2005_3_C_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_29_2005_3_C_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_29_2005_3_D_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_29_2005_3_D_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_29_2005_3_E_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_29_2005_3_E_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_29_2005_3_F_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_29_2005_3_F_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_31_2007_3_A_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_31_2007_3_A_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_31_2007_3_B_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_31_2007_3_B_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_31_2007_3_C_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_31_2007_3_C_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_32_2008_2() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_32_2008_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_33_2009_9_A_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_33_2009_9_A_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_33_2009_9_B_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_33_2009_9_B_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_33_2009_9_C_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_33_2009_9_C_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_34_2010_4_A_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_34_2010_4_A_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_34_2010_4_B_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_34_2010_4_B_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_34_2010_4_C_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_34_2010_4_C_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_35_2011_7_A_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_35_2011_7_A_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_35_2011_7_B_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_35_2011_7_B_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_35_2011_7_C_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_35_2011_7_C_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_35_2011_7_D_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_35_2011_7_D_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_ICCAT_ELVONIA_35_2011_7_E_() As String
            Get
                Return ResourceManager.GetString("REC_ICCAT_ELVONIA_35_2011_7_E_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_MCS_ELVONIA_30_2006_5() As String
            Get
                Return ResourceManager.GetString("REC_MCS_ELVONIA_30_2006_5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_MCS_ELVONIA_30_2006_6() As String
            Get
                Return ResourceManager.GetString("REC_MCS_ELVONIA_30_2006_6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_MCS_ELVONIA_32_2008_1() As String
            Get
                Return ResourceManager.GetString("REC_MCS_ELVONIA_32_2008_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_MCS_ELVONIA_33_2009_6() As String
            Get
                Return ResourceManager.GetString("REC_MCS_ELVONIA_33_2009_6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_MCS_ELVONIA_33_2009_7() As String
            Get
                Return ResourceManager.GetString("REC_MCS_ELVONIA_33_2009_7", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_MCS_ELVONIA_33_2009_8() As String
            Get
                Return ResourceManager.GetString("REC_MCS_ELVONIA_33_2009_8", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_MCS_ELVONIA_34_2010_1() As String
            Get
                Return ResourceManager.GetString("REC_MCS_ELVONIA_34_2010_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_MCS_ELVONIA_34_2010_2() As String
            Get
                Return ResourceManager.GetString("REC_MCS_ELVONIA_34_2010_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_MCS_ELVONIA_34_2010_3() As String
            Get
                Return ResourceManager.GetString("REC_MCS_ELVONIA_34_2010_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REC_MCS_ELVONIA_35_2011_1() As String
            Get
                Return ResourceManager.GetString("REC_MCS_ELVONIA_35_2011_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RES_ELVONIA_15_1980_1() As String
            Get
                Return ResourceManager.GetString("RES_ELVONIA_15_1980_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RES_ELVONIA_15_1980_2() As String
            Get
                Return ResourceManager.GetString("RES_ELVONIA_15_1980_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RES_ELVONIA_15_1980_3() As String
            Get
                Return ResourceManager.GetString("RES_ELVONIA_15_1980_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RES_ELVONIA_21_1995_2() As String
            Get
                Return ResourceManager.GetString("RES_ELVONIA_21_1995_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RES_ELVONIA_29_2005_1() As String
            Get
                Return ResourceManager.GetString("RES_ELVONIA_29_2005_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RES_ELVONIA_30_2006_1() As String
            Get
                Return ResourceManager.GetString("RES_ELVONIA_30_2006_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RES_ELVONIA_31_2007_3() As String
            Get
                Return ResourceManager.GetString("RES_ELVONIA_31_2007_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RES_ELVONIA_31_2007_4() As String
            Get
                Return ResourceManager.GetString("RES_ELVONIA_31_2007_4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RES_ELVONIA_32_2008_1() As String
            Get
                Return ResourceManager.GetString("RES_ELVONIA_32_2008_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RES_ELVONIA_33_2009_1() As String
            Get
                Return ResourceManager.GetString("RES_ELVONIA_33_2009_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RES_ELVONIA_33_2009_2() As String
            Get
                Return ResourceManager.GetString("RES_ELVONIA_33_2009_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RES_ELVONIA_35_2011_1() As String
            Get
                Return ResourceManager.GetString("RES_ELVONIA_35_2011_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RES_ELVONIA_35_2011_2() As String
            Get
                Return ResourceManager.GetString("RES_ELVONIA_35_2011_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RES_ELVONIA_35_2011_3() As String
            Get
                Return ResourceManager.GetString("RES_ELVONIA_35_2011_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RES_ELVONIA_36_2012_1() As String
            Get
                Return ResourceManager.GetString("RES_ELVONIA_36_2012_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TermsOfUse() As String
            Get
                Return ResourceManager.GetString("TermsOfUse", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
