''' <summary>
''' Reads, once at construction, what the Overview shows of the operating system, the motherboard
''' and the processor. Like Form1.BatteryInfo, each loop keeps the last instance's values.
''' </summary>
Public Class clsWMI
    ''' <summary>
    ''' These fields are filled only by the constructor; a field stays Nothing when WMI returns no
    ''' instance of its class.
    ''' </summary>
    Private m_OperBuildNum, m_OperManufac, m_OperServicePack As String
    Private m_MoManufact, m_MoProduct, m_ProcessorName As String
    Public Sub New()
        ' The three searches use the default namespace and run one after another before the
        ' constructor returns, so creating the object waits on WMI three times.
        For Each objOS As Management.ManagementObject In New Management.ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem").Get()
            m_OperBuildNum = objOS("BuildNumber")
            m_OperManufac = objOS("Manufacturer")
            ' CSDVersion is null on a system without a service pack, so this field can stay
            ' Nothing.
            m_OperServicePack = objOS("CSDVersion")
        Next
        For Each objMo As Management.ManagementObject In New Management.ManagementObjectSearcher("SELECT * FROM Win32_BaseBoard").Get()
            m_MoManufact = objMo("Manufacturer")
            m_MoProduct = objMo("Product")
        Next
        For Each objProc As Management.ManagementObject In New Management.ManagementObjectSearcher("SELECT * FROM Win32_Processor").Get()
            m_ProcessorName = objProc("Name")
        Next
    End Sub
    ''' <summary>
    ''' The properties have no As clause, so they are typed Object, and callers get the stored
    ''' String, or Nothing, through late binding.
    ''' </summary>
    Public ReadOnly Property OperBuildNum()
        Get
            Return m_OperBuildNum
        End Get
    End Property
    Public ReadOnly Property OperManufac()
        Get
            Return m_OperManufac
        End Get
    End Property
    Public ReadOnly Property OperServicePack()
        Get
            Return m_OperServicePack
        End Get
    End Property
    Public ReadOnly Property MoManufact()
        Get
            Return m_MoManufact
        End Get
    End Property
    Public ReadOnly Property MoProduct()
        Get
            Return m_MoProduct
        End Get
    End Property
    Public ReadOnly Property ProcessorName()
        Get
            Return m_ProcessorName
        End Get
    End Property
End Class
