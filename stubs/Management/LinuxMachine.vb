' Stand-in for System.Management (WMI), written for this project: where the three machine ids billing1
' asks WMI for are read on Linux. Each is read afresh from the system on every call; nothing is invented,
' so the same machine gives the same ids on every run.
Namespace System.Management

    Friend Module LinuxMachine

        ' Win32_LogicalDisk C: VolumeSerialNumber. Windows writes a volume serial into the volume when it is
        ' formatted and shows it as 8 hex digits. Linux's counterpart is the UUID written into the root
        ' filesystem when it was made; udev names it in /dev/disk/by-uuid/<uuid> -> ../../<device>. The link
        ' leading to the device mounted at / (found in /proc/self/mountinfo) gives it, and its first 8 hex
        ' digits are the serial (for a FAT volume, whose UUID is XXXX-XXXX, these are exactly its Windows
        ' serial). Where no such link exists (containers, systems without udev), /etc/machine-id stands in:
        ' it is likewise written once when the system is installed and kept; again its first 8 hex digits.
        Function VolumeSerial() As String
            Dim root = RootDevice()
            Const byUuid = "/dev/disk/by-uuid"
            If root IsNot Nothing AndAlso Directory.Exists(byUuid) Then
                For Each link In Directory.GetFiles(byUuid).OrderBy(Function(f) f, StringComparer.Ordinal)
                    Dim target = ReadLink(link)
                    If target IsNot Nothing AndAlso DevNumber(Path.GetFileName(target)) = root Then Return Hex8(Path.GetFileName(link))
                Next
            End If
            Return Hex8(File.ReadAllText("/etc/machine-id"))
        End Function

        ' Win32_PhysicalMedia SerialNumber: the serial the disk itself reports. Linux shows it in sysfs: a
        ' virtio disk in /sys/block/<disk>/serial, NVMe in device/serial, SCSI/SATA in the unit serial number
        ' VPD page device/vpd_pg80 (4 header bytes, then the serial). The disk holding / is asked first, then
        ' the others by name. If no disk tells a serial, the machine's SMBIOS UUID
        ' (/sys/class/dmi/id/product_uuid) is answered; without that, nothing.
        Function DiskSerial() As String
            Dim root = RootDevice()
            Dim disks = Directory.GetDirectories("/sys/block").
                OrderBy(Function(d) If(HoldsDevice(d, root), 0, 1)).ThenBy(Function(d) d, StringComparer.Ordinal)
            For Each d In disks
                Dim s = ReadText(Path.Combine(d, "serial"))
                If s = "" Then s = ReadText(Path.Combine(d, "device/serial"))
                If s = "" Then
                    Dim vpd = ReadText(Path.Combine(d, "device/vpd_pg80"))
                    If vpd.Length > 4 Then s = vpd.Substring(4).Trim(" "c, ChrW(0))
                End If
                If s <> "" Then Return s
            Next
            Return ReadText("/sys/class/dmi/id/product_uuid")
        End Function

        ' Windows' names for the 32 bits of CPUID leaf 1 EDX, as Linux spells them in /proc/cpuinfo "flags"
        ' (Nothing for the two reserved bits).
        Private ReadOnly EdxFlags As String() = {
            "fpu", "vme", "de", "pse", "tsc", "msr", "pae", "mce", "cx8", "apic", Nothing, "sep", "mtrr", "pge", "mca", "cmov",
            "pat", "pse36", "pn", "clflush", Nothing, "dts", "acpi", "mmx", "fxsr", "sse", "sse2", "ss", "ht", "tm", "ia64", "pbe"}

        ' Win32_Processor ProcessorId. Windows builds it from CPUID leaf 1 as 16 hex digits: EDX (the feature
        ' bits) then EAX (the processor signature). Both are rebuilt from the first processor in /proc/cpuinfo:
        ' EDX from the "flags" Linux names for those bits, EAX from "stepping", "model" and "cpu family",
        ' encoded as CPUID encodes them (family above 15 goes into the extended family field; for families 6
        ' and 15 and up the model's high digit goes into the extended model field). Nothing if the processor
        ' has no such fields (not x86).
        Function ProcessorId() As String
            Dim info As New Dictionary(Of String, String)
            For Each line In File.ReadAllLines("/proc/cpuinfo")
                If line.Trim() = "" Then Exit For
                Dim i = line.IndexOf(":"c)
                If i > 0 Then info(line.Substring(0, i).Trim()) = line.Substring(i + 1).Trim()
            Next
            Dim field = Function(key As String) If(info.ContainsKey(key), info(key), "")
            Dim family, model, stepping As Integer
            If Not info.ContainsKey("flags") OrElse
               Not Integer.TryParse(field("cpu family"), family) OrElse
               Not Integer.TryParse(field("model"), model) OrElse
               Not Integer.TryParse(field("stepping"), stepping) Then Return Nothing

            Dim flags As New HashSet(Of String)(info("flags").Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
            Dim edx As UInteger = 0
            For bit = 0 To 31
                If EdxFlags(bit) IsNot Nothing AndAlso flags.Contains(EdxFlags(bit)) Then edx = edx Or (1UI << bit)
            Next

            Dim baseFamily = Math.Min(family, 15), extFamily = family - baseFamily
            Dim baseModel = model, extModel = 0
            If family = 6 OrElse family >= 15 Then baseModel = model And &HF : extModel = model >> 4
            Dim eax As UInteger = CUInt(stepping And &HF) Or CUInt(baseModel << 4) Or CUInt(baseFamily << 8) Or
                                  CUInt(extModel << 16) Or CUInt(extFamily << 20)
            Return edx.ToString("X8") & eax.ToString("X8")
        End Function

        ' The major:minor of the filesystem mounted at / (the last such line wins, as the last mount hides
        ' the others). The mount's source device is preferred when sysfs knows it, since some filesystems
        ' (btrfs) show an anonymous device number in mountinfo.
        Private Function RootDevice() As String
            Dim root As String = Nothing
            For Each line In File.ReadAllLines("/proc/self/mountinfo")
                Dim f = line.Split(" "c)
                If f.Length < 5 OrElse f(4) <> "/" Then Continue For
                Dim sep = Array.IndexOf(f, "-")
                Dim source = If(sep > 0 AndAlso sep + 2 < f.Length, f(sep + 2), "")
                root = If(DevNumber(Path.GetFileName(source)), f(2))
            Next
            Return root
        End Function

        ' A disk in /sys/block holds a device if it is that device or has it as a partition (a subfolder).
        Private Function HoldsDevice(disk As String, dev As String) As Boolean
            If dev Is Nothing Then Return False
            If DevNumber(Path.GetFileName(disk)) = dev Then Return True
            Return Directory.GetDirectories(disk).Any(Function(p) ReadText(Path.Combine(p, "dev")) = dev)
        End Function

        Private Function DevNumber(blockName As String) As String
            If blockName = "" Then Return Nothing
            Dim s = ReadText("/sys/class/block/" & blockName & "/dev")
            Return If(s = "", Nothing, s)
        End Function

        ' The file's text, trimmed; "" when it is missing or unreadable. Latin-1 keeps binary bytes as they are.
        Private Function ReadText(file As String) As String
            Try
                Return IO.File.ReadAllText(file, Encoding.GetEncoding(28591)).Trim()
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
                Return ""
            End Try
        End Function

        Private Function Hex8(text As String) As String
            Return New String(text.Where(AddressOf Uri.IsHexDigit).Take(8).ToArray()).ToUpperInvariant()
        End Function

        <DllImport("libc", SetLastError:=True)>
        Private Function readlink(path As String, buf As Byte(), bufsiz As IntPtr) As IntPtr
        End Function

        Private Function ReadLink(link As String) As String
            Dim buf(4095) As Byte
            Dim n = readlink(link, buf, New IntPtr(buf.Length)).ToInt32()
            Return If(n > 0, Encoding.UTF8.GetString(buf, 0, n), Nothing)
        End Function

    End Module

End Namespace
