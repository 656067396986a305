Namespace My.Resources

    '''<summary>
    '''  The texts MachineInfoForm's designer reads.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Name12() As String
            Get
                Return ResourceManager.GetString("Name12", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name13() As String
            Get
                Return ResourceManager.GetString("Name13", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name14() As String
            Get
                Return ResourceManager.GetString("Name14", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name15() As String
            Get
                Return ResourceManager.GetString("Name15", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name16() As String
            Get
                Return ResourceManager.GetString("Name16", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name17() As String
            Get
                Return ResourceManager.GetString("Name17", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name18() As String
            Get
                Return ResourceManager.GetString("Name18", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name19() As String
            Get
                Return ResourceManager.GetString("Name19", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name20() As String
            Get
                Return ResourceManager.GetString("Name20", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name21() As String
            Get
                Return ResourceManager.GetString("Name21", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name22() As String
            Get
                Return ResourceManager.GetString("Name22", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name23() As String
            Get
                Return ResourceManager.GetString("Name23", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name24() As String
            Get
                Return ResourceManager.GetString("Name24", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name25() As String
            Get
                Return ResourceManager.GetString("Name25", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name26() As String
            Get
                Return ResourceManager.GetString("Name26", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name27() As String
            Get
                Return ResourceManager.GetString("Name27", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name28() As String
            Get
                Return ResourceManager.GetString("Name28", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name29() As String
            Get
                Return ResourceManager.GetString("Name29", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name30() As String
            Get
                Return ResourceManager.GetString("Name30", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name31() As String
            Get
                Return ResourceManager.GetString("Name31", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name32() As String
            Get
                Return ResourceManager.GetString("Name32", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name33() As String
            Get
                Return ResourceManager.GetString("Name33", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name34() As String
            Get
                Return ResourceManager.GetString("Name34", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name35() As String
            Get
                Return ResourceManager.GetString("Name35", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name36() As String
            Get
                Return ResourceManager.GetString("Name36", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name37() As String
            Get
                Return ResourceManager.GetString("Name37", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name38() As String
            Get
                Return ResourceManager.GetString("Name38", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name39() As String
            Get
                Return ResourceManager.GetString("Name39", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name40() As String
            Get
                Return ResourceManager.GetString("Name40", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name41() As String
            Get
                Return ResourceManager.GetString("Name41", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name42() As String
            Get
                Return ResourceManager.GetString("Name42", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name43() As String
            Get
                Return ResourceManager.GetString("Name43", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name44() As String
            Get
                Return ResourceManager.GetString("Name44", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String216() As String
            Get
                Return ResourceManager.GetString("String216", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String461() As String
            Get
                Return ResourceManager.GetString("String461", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String462() As String
            Get
                Return ResourceManager.GetString("String462", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String463() As String
            Get
                Return ResourceManager.GetString("String463", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String464() As String
            Get
                Return ResourceManager.GetString("String464", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String465() As String
            Get
                Return ResourceManager.GetString("String465", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String466() As String
            Get
                Return ResourceManager.GetString("String466", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String467() As String
            Get
                Return ResourceManager.GetString("String467", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String468() As String
            Get
                Return ResourceManager.GetString("String468", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String469() As String
            Get
                Return ResourceManager.GetString("String469", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String470() As String
            Get
                Return ResourceManager.GetString("String470", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String471() As String
            Get
                Return ResourceManager.GetString("String471", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String472() As String
            Get
                Return ResourceManager.GetString("String472", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String473() As String
            Get
                Return ResourceManager.GetString("String473", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String474() As String
            Get
                Return ResourceManager.GetString("String474", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String475() As String
            Get
                Return ResourceManager.GetString("String475", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String476() As String
            Get
                Return ResourceManager.GetString("String476", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String477() As String
            Get
                Return ResourceManager.GetString("String477", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String478() As String
            Get
                Return ResourceManager.GetString("String478", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String479() As String
            Get
                Return ResourceManager.GetString("String479", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String480() As String
            Get
                Return ResourceManager.GetString("String480", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String481() As String
            Get
                Return ResourceManager.GetString("String481", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String482() As String
            Get
                Return ResourceManager.GetString("String482", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property String483() As String
            Get
                Return ResourceManager.GetString("String483", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
