' Exposes register fields of the F5701 device as UShort properties, each backed by a pvt_ field
' and tied to one register-group routine such as Read_DATA_PCMN(n), Read_DATA_OTPN(n),
' Read_RX_VGA_SET or Read_RX_LNA1_BIAS. A getter calls its group's read routine only when
' IoInterface.IsOpen, then raises NotifyPropertyRead and returns the backing field, so with the
' interface closed it returns the last cached value. A setter first pre-reads the whole group when
' READ_MODIFY_WRITE is set. It then stores the new value in the backing field, calls the group's
' write routine when the interface is open, and raises NotifyPropertyChanged. Several properties
' share one routine, so the fields of a group are read and written together, and the write
' routines take at most an index, so whatever they send comes from the instance's fields rather
' than from the setter's argument.
Option Strict On
Imports System.ComponentModel
Partial Public Class F5701
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Read-only, so the PCMN group is only ever read through these properties. The index passed to
    ''' Read_DATA_PCMN is the trailing number of the property name, the same rule every indexed
    ''' property in this class follows.
    ''' </summary>
    Public Overridable ReadOnly Property DATA_CH1_1 As UShort
        Get
            ' The open check guards only the device access. When the interface is closed, no read
            ' is attempted and the getter falls through to whatever the backing field already
            ' holds.
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_PCMN(1)
            End If
            ' Raised whether or not the device was reached, so listeners see every access,
            ' including those answered from the cache.
            Me.NotifyPropertyRead("DATA_CH1_1")
            ' Returned after the read call, so that if the read routine refreshes this field the
            ' caller gets the refreshed value rather than the one held before the call.
            Return Me.pvt_DATA_CH1_1
        End Get
    End Property
    ''' <summary>
    ''' Shares index 2 with DATA_CH1_2, so reading both properties in turn issues Read_DATA_PCMN(2)
    ''' twice. Each getter does its own read, and nothing here skips a read because a sibling was
    ''' just fetched.
    ''' </summary>
    Public Overridable ReadOnly Property RSV_DATA_PCMN_2 As UShort
        Get
            ' Same guard as every getter here: no device traffic while the interface is closed.
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_PCMN(2)
            End If
            Me.NotifyPropertyRead("RSV_DATA_PCMN_2")
            Return Me.pvt_RSV_DATA_PCMN_2
        End Get
    End Property
    ''' <summary>
    ''' Paired with RSV_DATA_PCMN_2 on index 2, and like the other PCMN properties it has no setter.
    ''' </summary>
    Public Overridable ReadOnly Property DATA_CH1_2 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_PCMN(2)
            End If
            Me.NotifyPropertyRead("DATA_CH1_2")
            Return Me.pvt_DATA_CH1_2
        End Get
    End Property
    ''' <summary>
    ''' Shares index 3 with DATA_CH1_3. Both getters call Read_DATA_PCMN(3) independently.
    ''' </summary>
    Public Overridable ReadOnly Property RSV_DATA_PCMN_3 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_PCMN(3)
            End If
            Me.NotifyPropertyRead("RSV_DATA_PCMN_3")
            Return Me.pvt_RSV_DATA_PCMN_3
        End Get
    End Property
    ''' <summary>
    ''' Last of the read-only PCMN properties. Values for index 3 come only from Read_DATA_PCMN(3)
    ''' or from whatever the backing field held before.
    ''' </summary>
    Public Overridable ReadOnly Property DATA_CH1_3 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_PCMN(3)
            End If
            Me.NotifyPropertyRead("DATA_CH1_3")
            Return Me.pvt_DATA_CH1_3
        End Get
    End Property
    ''' <summary>
    ''' Read-write pair with DATA_OTP_REG0_1. Both use Read_DATA_OTPN(1) and Write_DATA_OTPN(1), so
    ''' changing one sends the index 1 group, which also carries what DATA_OTP_REG0_1 currently
    ''' holds in its backing field.
    ''' </summary>
    Public Overridable Property DATA_OTP_REG1_1 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_OTPN(1)
            End If
            Me.NotifyPropertyRead("DATA_OTP_REG1_1")
            Return Me.pvt_DATA_OTP_REG1_1
        End Get
        Set(ByVal value As UShort)
            ' The pre-read depends only on READ_MODIFY_WRITE, not on IsOpen, and it comes before
            ' the assignment. If it came after, a read that refreshes this group could replace the
            ' value just assigned.
            If Me.READ_MODIFY_WRITE Then
                Me.Read_DATA_OTPN(1)
            End If
            ' Stored before the write because Write_DATA_OTPN receives only the index and
            ' therefore can only send what the instance already holds.
            Me.pvt_DATA_OTP_REG1_1 = value
            ' With the interface closed the setter only updates the cache. A later write of the
            ' same group, triggered by setting any of its properties, carries the cached value
            ' along unless a READ_MODIFY_WRITE pre-read refreshes it first.
            If Me.IoInterface.IsOpen Then
                Me.Write_DATA_OTPN(1)
            End If
            ' Raised even when nothing reached the device, so this notification alone does not
            ' tell a listener that a write took place.
            Me.NotifyPropertyChanged("DATA_OTP_REG1_1")
        End Set
    End Property
    ''' <summary>
    ''' Overridable like every property here, so a subclass can replace the read, cache and notify
    ''' sequence. An override that drops the read or the notification changes what callers and
    ''' listeners observe.
    ''' </summary>
    Public Overridable Property DATA_OTP_REG0_1 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_OTPN(1)
            End If
            Me.NotifyPropertyRead("DATA_OTP_REG0_1")
            Return Me.pvt_DATA_OTP_REG0_1
        End Get
        Set(ByVal value As UShort)
            ' Pre-reading index 1 here refreshes both DATA_OTP_REG0_1 and DATA_OTP_REG1_1 from the
            ' device before this field is overwritten. The sibling then goes back out unchanged in
            ' the write.
            If Me.READ_MODIFY_WRITE Then
                Me.Read_DATA_OTPN(1)
            End If
            Me.pvt_DATA_OTP_REG0_1 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_DATA_OTPN(1)
            End If
            Me.NotifyPropertyChanged("DATA_OTP_REG0_1")
        End Set
    End Property
    ''' <summary>
    ''' Index 2 of the OTPN pairs, following the same read, assign, write and notify order as index
    ''' 1.
    ''' </summary>
    Public Overridable Property DATA_OTP_REG1_2 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_OTPN(2)
            End If
            Me.NotifyPropertyRead("DATA_OTP_REG1_2")
            Return Me.pvt_DATA_OTP_REG1_2
        End Get
        Set(ByVal value As UShort)
            ' Reads group 2 before assigning, for the same reason as in the index 1 setters.
            If Me.READ_MODIFY_WRITE Then
                Me.Read_DATA_OTPN(2)
            End If
            Me.pvt_DATA_OTP_REG1_2 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_DATA_OTPN(2)
            End If
            Me.NotifyPropertyChanged("DATA_OTP_REG1_2")
        End Set
    End Property
    ''' <summary>
    ''' Shares Write_DATA_OTPN(2) with DATA_OTP_REG1_2. Setting the two one after the other issues
    ''' two group writes, the second carrying both new values.
    ''' </summary>
    Public Overridable Property DATA_OTP_REG0_2 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_OTPN(2)
            End If
            Me.NotifyPropertyRead("DATA_OTP_REG0_2")
            Return Me.pvt_DATA_OTP_REG0_2
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_DATA_OTPN(2)
            End If
            Me.pvt_DATA_OTP_REG0_2 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_DATA_OTPN(2)
            End If
            Me.NotifyPropertyChanged("DATA_OTP_REG0_2")
        End Set
    End Property
    ''' <summary>
    ''' Index 3 pair. Each get or set of either property touches the device once for the whole group
    ''' when the interface is open.
    ''' </summary>
    Public Overridable Property DATA_OTP_REG1_3 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_OTPN(3)
            End If
            Me.NotifyPropertyRead("DATA_OTP_REG1_3")
            Return Me.pvt_DATA_OTP_REG1_3
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_DATA_OTPN(3)
            End If
            Me.pvt_DATA_OTP_REG1_3 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_DATA_OTPN(3)
            End If
            Me.NotifyPropertyChanged("DATA_OTP_REG1_3")
        End Set
    End Property
    ''' <summary>
    ''' Example: with READ_MODIFY_WRITE True and the interface open, DATA_OTP_REG0_3 = 5 runs
    ''' Read_DATA_OTPN(3), sets pvt_DATA_OTP_REG0_3 to 5, runs Write_DATA_OTPN(3), then raises the
    ''' change. With the flag False and the interface closed, it only sets the field and raises the
    ''' change.
    ''' </summary>
    Public Overridable Property DATA_OTP_REG0_3 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_OTPN(3)
            End If
            Me.NotifyPropertyRead("DATA_OTP_REG0_3")
            Return Me.pvt_DATA_OTP_REG0_3
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_DATA_OTPN(3)
            End If
            Me.pvt_DATA_OTP_REG0_3 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_DATA_OTPN(3)
            End If
            Me.NotifyPropertyChanged("DATA_OTP_REG0_3")
        End Set
    End Property
    ''' <summary>
    ''' Index 4 pair. Getters and setters differ only in the index they pass, so changing the index
    ''' of one property moves it into another group.
    ''' </summary>
    Public Overridable Property DATA_OTP_REG1_4 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_OTPN(4)
            End If
            Me.NotifyPropertyRead("DATA_OTP_REG1_4")
            Return Me.pvt_DATA_OTP_REG1_4
        End Get
        Set(ByVal value As UShort)
            ' The pre-read is skipped entirely when READ_MODIFY_WRITE is False. The write then
            ' sends the sibling field as last cached.
            If Me.READ_MODIFY_WRITE Then
                Me.Read_DATA_OTPN(4)
            End If
            Me.pvt_DATA_OTP_REG1_4 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_DATA_OTPN(4)
            End If
            Me.NotifyPropertyChanged("DATA_OTP_REG1_4")
        End Set
    End Property
    ''' <summary>
    ''' Shares index 4 with DATA_OTP_REG1_4 for both reading and writing.
    ''' </summary>
    Public Overridable Property DATA_OTP_REG0_4 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_OTPN(4)
            End If
            Me.NotifyPropertyRead("DATA_OTP_REG0_4")
            Return Me.pvt_DATA_OTP_REG0_4
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_DATA_OTPN(4)
            End If
            Me.pvt_DATA_OTP_REG0_4 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_DATA_OTPN(4)
            End If
            Me.NotifyPropertyChanged("DATA_OTP_REG0_4")
        End Set
    End Property
    ''' <summary>
    ''' Index 5 pair, same pattern as the lower indexes.
    ''' </summary>
    Public Overridable Property DATA_OTP_REG1_5 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_OTPN(5)
            End If
            Me.NotifyPropertyRead("DATA_OTP_REG1_5")
            Return Me.pvt_DATA_OTP_REG1_5
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_DATA_OTPN(5)
            End If
            Me.pvt_DATA_OTP_REG1_5 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_DATA_OTPN(5)
            End If
            Me.NotifyPropertyChanged("DATA_OTP_REG1_5")
        End Set
    End Property
    ''' <summary>
    ''' Paired with DATA_OTP_REG1_5 through Read_DATA_OTPN(5) and Write_DATA_OTPN(5).
    ''' </summary>
    Public Overridable Property DATA_OTP_REG0_5 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_OTPN(5)
            End If
            Me.NotifyPropertyRead("DATA_OTP_REG0_5")
            Return Me.pvt_DATA_OTP_REG0_5
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_DATA_OTPN(5)
            End If
            Me.pvt_DATA_OTP_REG0_5 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_DATA_OTPN(5)
            End If
            Me.NotifyPropertyChanged("DATA_OTP_REG0_5")
        End Set
    End Property
    ''' <summary>
    ''' Index 6 pair. A read of either property refreshes the group as a whole if the read routine
    ''' fills both fields.
    ''' </summary>
    Public Overridable Property DATA_OTP_REG1_6 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_OTPN(6)
            End If
            Me.NotifyPropertyRead("DATA_OTP_REG1_6")
            Return Me.pvt_DATA_OTP_REG1_6
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_DATA_OTPN(6)
            End If
            Me.pvt_DATA_OTP_REG1_6 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_DATA_OTPN(6)
            End If
            Me.NotifyPropertyChanged("DATA_OTP_REG1_6")
        End Set
    End Property
    ''' <summary>
    ''' Shares index 6 with DATA_OTP_REG1_6.
    ''' </summary>
    Public Overridable Property DATA_OTP_REG0_6 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_OTPN(6)
            End If
            Me.NotifyPropertyRead("DATA_OTP_REG0_6")
            Return Me.pvt_DATA_OTP_REG0_6
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_DATA_OTPN(6)
            End If
            Me.pvt_DATA_OTP_REG0_6 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_DATA_OTPN(6)
            End If
            Me.NotifyPropertyChanged("DATA_OTP_REG0_6")
        End Set
    End Property
    ''' <summary>
    ''' Index 7 pair, with the same getter guard and setter order as the others.
    ''' </summary>
    Public Overridable Property DATA_OTP_REG1_7 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_OTPN(7)
            End If
            Me.NotifyPropertyRead("DATA_OTP_REG1_7")
            Return Me.pvt_DATA_OTP_REG1_7
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_DATA_OTPN(7)
            End If
            Me.pvt_DATA_OTP_REG1_7 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_DATA_OTPN(7)
            End If
            Me.NotifyPropertyChanged("DATA_OTP_REG1_7")
        End Set
    End Property
    ''' <summary>
    ''' Paired with DATA_OTP_REG1_7 on index 7.
    ''' </summary>
    Public Overridable Property DATA_OTP_REG0_7 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_OTPN(7)
            End If
            Me.NotifyPropertyRead("DATA_OTP_REG0_7")
            Return Me.pvt_DATA_OTP_REG0_7
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_DATA_OTPN(7)
            End If
            Me.pvt_DATA_OTP_REG0_7 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_DATA_OTPN(7)
            End If
            Me.NotifyPropertyChanged("DATA_OTP_REG0_7")
        End Set
    End Property
    ''' <summary>
    ''' Index 8 is the highest OTPN index used here. The REG1 and REG0 properties cover indexes 1
    ''' through 8, two per index.
    ''' </summary>
    Public Overridable Property DATA_OTP_REG1_8 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_OTPN(8)
            End If
            Me.NotifyPropertyRead("DATA_OTP_REG1_8")
            Return Me.pvt_DATA_OTP_REG1_8
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_DATA_OTPN(8)
            End If
            Me.pvt_DATA_OTP_REG1_8 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_DATA_OTPN(8)
            End If
            Me.NotifyPropertyChanged("DATA_OTP_REG1_8")
        End Set
    End Property
    ''' <summary>
    ''' Last OTPN property. Its write, like the others, is only issued while the interface is open.
    ''' </summary>
    Public Overridable Property DATA_OTP_REG0_8 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_DATA_OTPN(8)
            End If
            Me.NotifyPropertyRead("DATA_OTP_REG0_8")
            Return Me.pvt_DATA_OTP_REG0_8
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_DATA_OTPN(8)
            End If
            Me.pvt_DATA_OTP_REG0_8 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_DATA_OTPN(8)
            End If
            Me.NotifyPropertyChanged("DATA_OTP_REG0_8")
        End Set
    End Property
    ''' <summary>
    ''' First of five properties that share Read_RX_VGA_SET and Write_RX_VGA_SET, which take no
    ''' index. Setting any one of the five writes the group from all five backing fields.
    ''' </summary>
    Public Overridable Property RSV_RX_VGA_SET As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_RX_VGA_SET()
            End If
            Me.NotifyPropertyRead("RSV_RX_VGA_SET")
            Return Me.pvt_RSV_RX_VGA_SET
        End Get
        Set(ByVal value As UShort)
            ' Without this pre-read, setting one field of the group while the others hold old
            ' cached values could send those old values to the device along with the new one.
            If Me.READ_MODIFY_WRITE Then
                Me.Read_RX_VGA_SET()
            End If
            ' Assigned after the optional pre-read and before the write, so the write routine sees
            ' the new value.
            Me.pvt_RSV_RX_VGA_SET = value
            If Me.IoInterface.IsOpen Then
                Me.Write_RX_VGA_SET()
            End If
            Me.NotifyPropertyChanged("RSV_RX_VGA_SET")
        End Set
    End Property
    ''' <summary>
    ''' Member of the RX_VGA_SET group. Reading it while open also calls the full group read.
    ''' </summary>
    Public Overridable Property RXVGA2_CTRL As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_RX_VGA_SET()
            End If
            Me.NotifyPropertyRead("RXVGA2_CTRL")
            Return Me.pvt_RXVGA2_CTRL
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_RX_VGA_SET()
            End If
            Me.pvt_RXVGA2_CTRL = value
            If Me.IoInterface.IsOpen Then
                Me.Write_RX_VGA_SET()
            End If
            Me.NotifyPropertyChanged("RXVGA2_CTRL")
        End Set
    End Property
    ''' <summary>
    ''' Member of the RX_VGA_SET group, with the same getter and setter sequence as RXVGA2_CTRL.
    ''' </summary>
    Public Overridable Property RXVGA1_CTRL As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_RX_VGA_SET()
            End If
            Me.NotifyPropertyRead("RXVGA1_CTRL")
            Return Me.pvt_RXVGA1_CTRL
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_RX_VGA_SET()
            End If
            Me.pvt_RXVGA1_CTRL = value
            If Me.IoInterface.IsOpen Then
                Me.Write_RX_VGA_SET()
            End If
            Me.NotifyPropertyChanged("RXVGA1_CTRL")
        End Set
    End Property
    ''' <summary>
    ''' Member of the RX_VGA_SET group. Its value travels with the other four on every group write.
    ''' </summary>
    Public Overridable Property RXVGA_SW_3P5 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_RX_VGA_SET()
            End If
            Me.NotifyPropertyRead("RXVGA_SW_3P5")
            Return Me.pvt_RXVGA_SW_3P5
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_RX_VGA_SET()
            End If
            Me.pvt_RXVGA_SW_3P5 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_RX_VGA_SET()
            End If
            Me.NotifyPropertyChanged("RXVGA_SW_3P5")
        End Set
    End Property
    ''' <summary>
    ''' Last of the five RX_VGA_SET properties.
    ''' </summary>
    Public Overridable Property RXVGA_SW_0P25 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_RX_VGA_SET()
            End If
            Me.NotifyPropertyRead("RXVGA_SW_0P25")
            Return Me.pvt_RXVGA_SW_0P25
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_RX_VGA_SET()
            End If
            Me.pvt_RXVGA_SW_0P25 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_RX_VGA_SET()
            End If
            Me.NotifyPropertyChanged("RXVGA_SW_0P25")
        End Set
    End Property
    ''' <summary>
    ''' First of six properties sharing Read_RX_FE_SET and Write_RX_FE_SET: RX_LNA2_FB,
    ''' RX_LNA2_GAIN, RX_LNA1_GAIN, RSV_RX_FE_SET_7, RXVGA2_BIAS and RXVGA1_BIAS.
    ''' </summary>
    Public Overridable Property RX_LNA2_FB As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_RX_FE_SET()
            End If
            Me.NotifyPropertyRead("RX_LNA2_FB")
            Return Me.pvt_RX_LNA2_FB
        End Get
        Set(ByVal value As UShort)
            ' Pre-reads the whole RX_FE_SET group so that the five sibling fields reflect the
            ' device before this one is changed and the group is written.
            If Me.READ_MODIFY_WRITE Then
                Me.Read_RX_FE_SET()
            End If
            Me.pvt_RX_LNA2_FB = value
            If Me.IoInterface.IsOpen Then
                Me.Write_RX_FE_SET()
            End If
            Me.NotifyPropertyChanged("RX_LNA2_FB")
        End Set
    End Property
    ''' <summary>
    ''' Shares the RX_FE_SET group with RX_LNA2_FB. Setting one then the other yields two group
    ''' writes.
    ''' </summary>
    Public Overridable Property RX_LNA2_GAIN As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_RX_FE_SET()
            End If
            Me.NotifyPropertyRead("RX_LNA2_GAIN")
            Return Me.pvt_RX_LNA2_GAIN
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_RX_FE_SET()
            End If
            Me.pvt_RX_LNA2_GAIN = value
            If Me.IoInterface.IsOpen Then
                Me.Write_RX_FE_SET()
            End If
            Me.NotifyPropertyChanged("RX_LNA2_GAIN")
        End Set
    End Property
    ''' <summary>
    ''' RX_LNA1_GAIN is in RX_FE_SET, not in the RX_LNA1_BIAS group that holds the other RX_LNA1
    ''' fields.
    ''' </summary>
    Public Overridable Property RX_LNA1_GAIN As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_RX_FE_SET()
            End If
            Me.NotifyPropertyRead("RX_LNA1_GAIN")
            Return Me.pvt_RX_LNA1_GAIN
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_RX_FE_SET()
            End If
            Me.pvt_RX_LNA1_GAIN = value
            If Me.IoInterface.IsOpen Then
                Me.Write_RX_FE_SET()
            End If
            Me.NotifyPropertyChanged("RX_LNA1_GAIN")
        End Set
    End Property
    ''' <summary>
    ''' Read and written with the rest of RX_FE_SET, so its cached value goes back to the device
    ''' whenever any sibling is set.
    ''' </summary>
    Public Overridable Property RSV_RX_FE_SET_7 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_RX_FE_SET()
            End If
            Me.NotifyPropertyRead("RSV_RX_FE_SET_7")
            Return Me.pvt_RSV_RX_FE_SET_7
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_RX_FE_SET()
            End If
            Me.pvt_RSV_RX_FE_SET_7 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_RX_FE_SET()
            End If
            Me.NotifyPropertyChanged("RSV_RX_FE_SET_7")
        End Set
    End Property
    ''' <summary>
    ''' Despite the RXVGA prefix, this field belongs to the RX_FE_SET group. It is refreshed and
    ''' written with the LNA gains, not with RXVGA2_CTRL.
    ''' </summary>
    Public Overridable Property RXVGA2_BIAS As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_RX_FE_SET()
            End If
            Me.NotifyPropertyRead("RXVGA2_BIAS")
            Return Me.pvt_RXVGA2_BIAS
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_RX_FE_SET()
            End If
            Me.pvt_RXVGA2_BIAS = value
            If Me.IoInterface.IsOpen Then
                Me.Write_RX_FE_SET()
            End If
            Me.NotifyPropertyChanged("RXVGA2_BIAS")
        End Set
    End Property
    ''' <summary>
    ''' Like RXVGA2_BIAS, grouped under RX_FE_SET rather than RX_VGA_SET.
    ''' </summary>
    Public Overridable Property RXVGA1_BIAS As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_RX_FE_SET()
            End If
            Me.NotifyPropertyRead("RXVGA1_BIAS")
            Return Me.pvt_RXVGA1_BIAS
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_RX_FE_SET()
            End If
            Me.pvt_RXVGA1_BIAS = value
            If Me.IoInterface.IsOpen Then
                Me.Write_RX_FE_SET()
            End If
            Me.NotifyPropertyChanged("RXVGA1_BIAS")
        End Set
    End Property
    ''' <summary>
    ''' First of six properties sharing Read_TX_VGA_SET and Write_TX_VGA_SET: TXVGA1_RTUNE,
    ''' TXVGA1_PT_PT2, TXVGA2_CTRL, TXVGA1_CTRL, TXVGA_SW_3P5 and TXVGA_SW_0P25.
    ''' </summary>
    Public Overridable Property TXVGA1_RTUNE As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_TX_VGA_SET()
            End If
            Me.NotifyPropertyRead("TXVGA1_RTUNE")
            Return Me.pvt_TXVGA1_RTUNE
        End Get
        Set(ByVal value As UShort)
            ' Refreshes all six TX_VGA_SET fields before this one is assigned, when
            ' READ_MODIFY_WRITE is set.
            If Me.READ_MODIFY_WRITE Then
                Me.Read_TX_VGA_SET()
            End If
            Me.pvt_TXVGA1_RTUNE = value
            If Me.IoInterface.IsOpen Then
                Me.Write_TX_VGA_SET()
            End If
            Me.NotifyPropertyChanged("TXVGA1_RTUNE")
        End Set
    End Property
    ''' <summary>
    ''' TXVGA1_PT_PT2 is in TX_VGA_SET, while TXVGA2_PT_PT2 is in TX_FE_SET. Changing one does not
    ''' write the other's group.
    ''' </summary>
    Public Overridable Property TXVGA1_PT_PT2 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_TX_VGA_SET()
            End If
            Me.NotifyPropertyRead("TXVGA1_PT_PT2")
            Return Me.pvt_TXVGA1_PT_PT2
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_TX_VGA_SET()
            End If
            Me.pvt_TXVGA1_PT_PT2 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_TX_VGA_SET()
            End If
            Me.NotifyPropertyChanged("TXVGA1_PT_PT2")
        End Set
    End Property
    ''' <summary>
    ''' Member of TX_VGA_SET. Every get while open calls the group read, even when the property was
    ''' just read.
    ''' </summary>
    Public Overridable Property TXVGA2_CTRL As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_TX_VGA_SET()
            End If
            Me.NotifyPropertyRead("TXVGA2_CTRL")
            Return Me.pvt_TXVGA2_CTRL
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_TX_VGA_SET()
            End If
            Me.pvt_TXVGA2_CTRL = value
            If Me.IoInterface.IsOpen Then
                Me.Write_TX_VGA_SET()
            End If
            Me.NotifyPropertyChanged("TXVGA2_CTRL")
        End Set
    End Property
    ''' <summary>
    ''' Same group and sequence as TXVGA2_CTRL.
    ''' </summary>
    Public Overridable Property TXVGA1_CTRL As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_TX_VGA_SET()
            End If
            Me.NotifyPropertyRead("TXVGA1_CTRL")
            Return Me.pvt_TXVGA1_CTRL
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_TX_VGA_SET()
            End If
            Me.pvt_TXVGA1_CTRL = value
            If Me.IoInterface.IsOpen Then
                Me.Write_TX_VGA_SET()
            End If
            Me.NotifyPropertyChanged("TXVGA1_CTRL")
        End Set
    End Property
    ''' <summary>
    ''' TX_VGA_SET member, mirroring RXVGA_SW_3P5 in the receive group but written through a
    ''' different routine.
    ''' </summary>
    Public Overridable Property TXVGA_SW_3P5 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_TX_VGA_SET()
            End If
            Me.NotifyPropertyRead("TXVGA_SW_3P5")
            Return Me.pvt_TXVGA_SW_3P5
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_TX_VGA_SET()
            End If
            Me.pvt_TXVGA_SW_3P5 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_TX_VGA_SET()
            End If
            Me.NotifyPropertyChanged("TXVGA_SW_3P5")
        End Set
    End Property
    ''' <summary>
    ''' Last of the six TX_VGA_SET properties.
    ''' </summary>
    Public Overridable Property TXVGA_SW_0P25 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_TX_VGA_SET()
            End If
            Me.NotifyPropertyRead("TXVGA_SW_0P25")
            Return Me.pvt_TXVGA_SW_0P25
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_TX_VGA_SET()
            End If
            Me.pvt_TXVGA_SW_0P25 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_TX_VGA_SET()
            End If
            Me.NotifyPropertyChanged("TXVGA_SW_0P25")
        End Set
    End Property
    ''' <summary>
    ''' First of five properties sharing Read_TX_FE_SET and Write_TX_FE_SET: RSV_TX_FE_SET,
    ''' TX_RFVGA_GAIN, TXVGA2_PT_PT2, TXVGA2_BIAS and TXVGA1_BIAS.
    ''' </summary>
    Public Overridable Property RSV_TX_FE_SET As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_TX_FE_SET()
            End If
            Me.NotifyPropertyRead("RSV_TX_FE_SET")
            Return Me.pvt_RSV_TX_FE_SET
        End Get
        Set(ByVal value As UShort)
            ' Brings the TX_FE_SET fields up to date from the device before one of them is
            ' replaced and the group is sent back.
            If Me.READ_MODIFY_WRITE Then
                Me.Read_TX_FE_SET()
            End If
            Me.pvt_RSV_TX_FE_SET = value
            If Me.IoInterface.IsOpen Then
                Me.Write_TX_FE_SET()
            End If
            Me.NotifyPropertyChanged("RSV_TX_FE_SET")
        End Set
    End Property
    ''' <summary>
    ''' TX_FE_SET member. Its write also resends RSV_TX_FE_SET and the two bias fields from cache.
    ''' </summary>
    Public Overridable Property TX_RFVGA_GAIN As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_TX_FE_SET()
            End If
            Me.NotifyPropertyRead("TX_RFVGA_GAIN")
            Return Me.pvt_TX_RFVGA_GAIN
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_TX_FE_SET()
            End If
            Me.pvt_TX_RFVGA_GAIN = value
            If Me.IoInterface.IsOpen Then
                Me.Write_TX_FE_SET()
            End If
            Me.NotifyPropertyChanged("TX_RFVGA_GAIN")
        End Set
    End Property
    ''' <summary>
    ''' Grouped under TX_FE_SET even though TXVGA2_CTRL is under TX_VGA_SET.
    ''' </summary>
    Public Overridable Property TXVGA2_PT_PT2 As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_TX_FE_SET()
            End If
            Me.NotifyPropertyRead("TXVGA2_PT_PT2")
            Return Me.pvt_TXVGA2_PT_PT2
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_TX_FE_SET()
            End If
            Me.pvt_TXVGA2_PT_PT2 = value
            If Me.IoInterface.IsOpen Then
                Me.Write_TX_FE_SET()
            End If
            Me.NotifyPropertyChanged("TXVGA2_PT_PT2")
        End Set
    End Property
    ''' <summary>
    ''' TXVGA2_BIAS and TXVGA1_BIAS both sit in TX_FE_SET, matching how the receive bias fields sit
    ''' in RX_FE_SET.
    ''' </summary>
    Public Overridable Property TXVGA2_BIAS As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_TX_FE_SET()
            End If
            Me.NotifyPropertyRead("TXVGA2_BIAS")
            Return Me.pvt_TXVGA2_BIAS
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_TX_FE_SET()
            End If
            Me.pvt_TXVGA2_BIAS = value
            If Me.IoInterface.IsOpen Then
                Me.Write_TX_FE_SET()
            End If
            Me.NotifyPropertyChanged("TXVGA2_BIAS")
        End Set
    End Property
    ''' <summary>
    ''' Last of the five TX_FE_SET properties.
    ''' </summary>
    Public Overridable Property TXVGA1_BIAS As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_TX_FE_SET()
            End If
            Me.NotifyPropertyRead("TXVGA1_BIAS")
            Return Me.pvt_TXVGA1_BIAS
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_TX_FE_SET()
            End If
            Me.pvt_TXVGA1_BIAS = value
            If Me.IoInterface.IsOpen Then
                Me.Write_TX_FE_SET()
            End If
            Me.NotifyPropertyChanged("TXVGA1_BIAS")
        End Set
    End Property
    ''' <summary>
    ''' First of seven properties sharing Read_RX_LNA1_BIAS and Write_RX_LNA1_BIAS: RX_BALUN_CTUNE,
    ''' RX_LNA1_CTUNE, RX_LNA1_RTUNE, RX_LNA1_CASC_BIAS, RX_LNA1_BIAS, RX_LNA_PT_PT2_BG and RX_BIAS.
    ''' </summary>
    Public Overridable Property RX_BALUN_CTUNE As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_RX_LNA1_BIAS()
            End If
            Me.NotifyPropertyRead("RX_BALUN_CTUNE")
            Return Me.pvt_RX_BALUN_CTUNE
        End Get
        Set(ByVal value As UShort)
            ' Pre-reads the seven-field group so the other six are current before this field
            ' changes and the group is written.
            If Me.READ_MODIFY_WRITE Then
                Me.Read_RX_LNA1_BIAS()
            End If
            Me.pvt_RX_BALUN_CTUNE = value
            If Me.IoInterface.IsOpen Then
                Me.Write_RX_LNA1_BIAS()
            End If
            Me.NotifyPropertyChanged("RX_BALUN_CTUNE")
        End Set
    End Property
    ''' <summary>
    ''' Member of the RX_LNA1_BIAS group. Setting it writes all seven fields.
    ''' </summary>
    Public Overridable Property RX_LNA1_CTUNE As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_RX_LNA1_BIAS()
            End If
            Me.NotifyPropertyRead("RX_LNA1_CTUNE")
            Return Me.pvt_RX_LNA1_CTUNE
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_RX_LNA1_BIAS()
            End If
            Me.pvt_RX_LNA1_CTUNE = value
            If Me.IoInterface.IsOpen Then
                Me.Write_RX_LNA1_BIAS()
            End If
            Me.NotifyPropertyChanged("RX_LNA1_CTUNE")
        End Set
    End Property
    ''' <summary>
    ''' Same group as RX_LNA1_CTUNE. Both getters call the same group read.
    ''' </summary>
    Public Overridable Property RX_LNA1_RTUNE As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_RX_LNA1_BIAS()
            End If
            Me.NotifyPropertyRead("RX_LNA1_RTUNE")
            Return Me.pvt_RX_LNA1_RTUNE
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_RX_LNA1_BIAS()
            End If
            Me.pvt_RX_LNA1_RTUNE = value
            If Me.IoInterface.IsOpen Then
                Me.Write_RX_LNA1_BIAS()
            End If
            Me.NotifyPropertyChanged("RX_LNA1_RTUNE")
        End Set
    End Property
    ''' <summary>
    ''' RX_LNA1_BIAS group member with the usual guarded read and write.
    ''' </summary>
    Public Overridable Property RX_LNA1_CASC_BIAS As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_RX_LNA1_BIAS()
            End If
            Me.NotifyPropertyRead("RX_LNA1_CASC_BIAS")
            Return Me.pvt_RX_LNA1_CASC_BIAS
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_RX_LNA1_BIAS()
            End If
            Me.pvt_RX_LNA1_CASC_BIAS = value
            If Me.IoInterface.IsOpen Then
                Me.Write_RX_LNA1_BIAS()
            End If
            Me.NotifyPropertyChanged("RX_LNA1_CASC_BIAS")
        End Set
    End Property
    ''' <summary>
    ''' Shares its name with the group routines but is only one of the seven fields they cover.
    ''' Setting RX_BIAS or RX_BALUN_CTUNE also calls Write_RX_LNA1_BIAS.
    ''' </summary>
    Public Overridable Property RX_LNA1_BIAS As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_RX_LNA1_BIAS()
            End If
            Me.NotifyPropertyRead("RX_LNA1_BIAS")
            Return Me.pvt_RX_LNA1_BIAS
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_RX_LNA1_BIAS()
            End If
            Me.pvt_RX_LNA1_BIAS = value
            If Me.IoInterface.IsOpen Then
                Me.Write_RX_LNA1_BIAS()
            End If
            Me.NotifyPropertyChanged("RX_LNA1_BIAS")
        End Set
    End Property
    ''' <summary>
    ''' Unlike the transmit PT_PT2 fields, this one belongs to the RX_LNA1_BIAS group.
    ''' </summary>
    Public Overridable Property RX_LNA_PT_PT2_BG As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_RX_LNA1_BIAS()
            End If
            Me.NotifyPropertyRead("RX_LNA_PT_PT2_BG")
            Return Me.pvt_RX_LNA_PT_PT2_BG
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then
                Me.Read_RX_LNA1_BIAS()
            End If
            Me.pvt_RX_LNA_PT_PT2_BG = value
            If Me.IoInterface.IsOpen Then
                Me.Write_RX_LNA1_BIAS()
            End If
            Me.NotifyPropertyChanged("RX_LNA_PT_PT2_BG")
        End Set
    End Property
    ''' <summary>
    ''' Last property of the RX_LNA1_BIAS group, following the same read, assign, write and notify
    ''' order.
    ''' </summary>
    Public Overridable Property RX_BIAS As UShort
        Get
            If Me.IoInterface.IsOpen Then
                Me.Read_RX_LNA1_BIAS()
            End If
            Me.NotifyPropertyRead("RX_BIAS")
            Return Me.pvt_RX_BIAS
        End Get
        Set(ByVal value As UShort)
            ' Skipped when READ_MODIFY_WRITE is False. The six other fields are then written as
            ' last cached.
            If Me.READ_MODIFY_WRITE Then
                Me.Read_RX_LNA1_BIAS()
            End If
            Me.pvt_RX_BIAS = value
            If Me.IoInterface.IsOpen Then
                Me.Write_RX_LNA1_BIAS()
            End If
            ' Raised after the optional write, so a handler that reads RX_BIAS back while the
            ' interface is open triggers another group read.
            Me.NotifyPropertyChanged("RX_BIAS")
        End Set
    End Property


End Class
