' Fills three list views on form load with operating system, computer system and processor details
' read through WMI queries. Each row is made by adding a label item and then attaching its value
' as a subitem to the item at a fixed index. Rows must therefore be added in order, and those
' indices line up only when each list starts empty. The processor loop stops after its first
' object.
Imports System.Management

Public NotInheritable Class SystemInfoForm

#Region "窗体初始化"
Public Sub New()

    ' 此调用是 Windows 窗体设计器所必需的。
    InitializeComponent()

End Sub
#End Region

#Region "窗体加载"
    ''' <summary>
    ''' Each list is filled in turn: OS rows first, then computer system rows, then processor rows,
    ''' so a failure in an earlier section leaves the later lists empty.
    ''' </summary>
    Private Sub FrmSystemInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any exception from a query or a property read ends the handler with no message, and the
        ' rows added before it stay visible.
        Try
            '添加操作系统名称
            OsList.Items.Add("操作系统名称")
            ' Row 0 comes from My.Computer.Info rather than WMI and is added before the query, so
            ' the WMI rows start at index 1.
            OsList.Items(0).SubItems.Add(My.Computer.Info.OSFullName)
            '添加其他的操作系统信息
            Dim myManagementOS As ManagementObject
            Dim myManagementClass As New ManagementObjectSearcher("select * from Win32_OperatingSystem")
            For Each myManagementOS In myManagementClass.Get
                OsList.Items.Add("版本")
                ' Joins OSVersion from My.Computer.Info with the WMI Version and BuildNumber.
                ' Calling ToString on a property that is Nothing throws, which jumps to the Catch
                ' and stops all further filling.
                OsList.Items(1).SubItems.Add(My.Computer.Info.OSVersion & "：版本" & myManagementOS.Item("Version").ToString & "  构件号:" & myManagementOS.Item("BuildNumber").ToString)
                OsList.Items.Add("安装路径")
                OsList.Items(2).SubItems.Add(myManagementOS.Item("WindowsDirectory").ToString)
            Next
            '添加硬件信息
            Dim myManagementHardware As ManagementObject
            Dim myManagementClass1 As New ManagementObjectSearcher("select * from Win32_ComputerSystem")
            For Each myManagementHardware In myManagementClass1.Get
                SystemList.Items.Add("制造商")
                SystemList.Items(0).SubItems.Add(myManagementHardware.Item("Manufacturer").ToString)
                SystemList.Items.Add("SystemFamily")
                SystemList.Items(1).SubItems.Add(myManagementHardware.Item("SystemFamily").ToString)
                SystemList.Items.Add("Name")
                SystemList.Items(2).SubItems.Add(myManagementHardware.Item("Name").ToString)
                SystemList.Items.Add("用户名")
                SystemList.Items(3).SubItems.Add(myManagementHardware.Item("UserName").ToString)
                SystemList.Items.Add("域")
                SystemList.Items(4).SubItems.Add(myManagementHardware.Item("Domain").ToString)
                SystemList.Items.Add("出厂年月")
                ' Convert.ToString turns a Nothing value into an empty string, so a missing
                ' InstallDate shows as blank instead of throwing as the ToString calls do.
                SystemList.Items(5).SubItems.Add(Convert.ToString(myManagementHardware.Item("InstallDate")))
                SystemList.Items.Add("Manufacturer")
                SystemList.Items(6).SubItems.Add(myManagementHardware.Item("Manufacturer").ToString)
                SystemList.Items.Add("机箱类型")
                SystemList.Items(7).SubItems.Add(myManagementHardware.Item("PCSystemType").ToString)
                SystemList.Items.Add("产品号")
                SystemList.Items(8).SubItems.Add(myManagementHardware.Item("SystemSKUNumber").ToString)
                SystemList.Items.Add("SystemLanguage")
                SystemList.Items(9).SubItems.Add(myManagementHardware.Item("SystemLanguage").ToString)
                SystemList.Items.Add("启动选项")
                ' SystemStartupOptions is read as a string array. TryCast falls back to an empty
                ' array when the value is Nothing or not a string array, so {"A","B"} shows as "A,
                ' B" and a missing value shows as empty text.
                SystemList.Items(10).SubItems.Add(String.Join(", ", If(TryCast(myManagementHardware.Item("SystemStartupOptions"), String()), New String() {})))
                SystemList.Items.Add("Status")
                SystemList.Items(11).SubItems.Add(myManagementHardware.Item("Status").ToString)
                SystemList.Items.Add("SystemType")
                ' LTrim removes any leading spaces from the SystemType text before it is shown.
                SystemList.Items(12).SubItems.Add(LTrim(myManagementHardware.Item("SystemType").ToString))
                SystemList.Items.Add("说明")
                SystemList.Items(13).SubItems.Add(myManagementHardware.Item("Caption").ToString)
                SystemList.Items.Add("用户所在地")
                ' This value comes from the current culture's region, not from the WMI object.
                SystemList.Items(14).SubItems.Add(System.Globalization.RegionInfo.CurrentRegion.DisplayName)
                SystemList.Items.Add("所处时区")
                SystemList.Items(15).SubItems.Add(myManagementHardware.Item("CurrentTimeZone").ToString)
                SystemList.Items.Add("状态")
                SystemList.Items(16).SubItems.Add(myManagementHardware.Item("Status").ToString)
                SystemList.Items.Add("InstallDate")
                SystemList.Items(17).SubItems.Add(Convert.ToString(myManagementHardware.Item("InstallDate")))
            Next
            '添加计算机信息
            Dim myManagementComputer As ManagementObject
            Dim myManagementClass2 As New ManagementObjectSearcher("Select * from Win32_Processor")
            For Each myManagementComputer In myManagementClass2.Get
                BiosList.Items.Add("Manufacturer")
                BiosList.Items(0).SubItems.Add(myManagementComputer.Item("Manufacturer").ToString)
                BiosList.Items.Add("名称")
                BiosList.Items(1).SubItems.Add(myManagementComputer.Item("Name").ToString)
                BiosList.Items.Add("Status")
                BiosList.Items(2).SubItems.Add(myManagementComputer.Item("Status").ToString)
                BiosList.Items.Add("Architecture")
                BiosList.Items(3).SubItems.Add(myManagementComputer.Item("Architecture").ToString)
                BiosList.Items.Add("系列")
                BiosList.Items(4).SubItems.Add(myManagementComputer.Item("Family").ToString)
                BiosList.Items.Add("ProcessorId")
                BiosList.Items(5).SubItems.Add(myManagementComputer.Item("ProcessorId").ToString)
                BiosList.Items.Add("版本")
                BiosList.Items(6).SubItems.Add(myManagementComputer.Item("Revision").ToString)
                ' Only the first processor object is used, so the rows just added sit at indices 0
                ' to 6, matching the subitem indices.
                Exit For
            Next
        Catch
        End Try
    End Sub
#End Region

End Class
