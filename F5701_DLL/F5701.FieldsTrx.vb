' Exposes the bit fields of the F5701 registers as UShort properties, each backed by a pvt_ field
' and grouped by register. The registers are ADC_CLK, OTP_CTRL, OTP_ECC_STATUS, PCM_CTRL,
' TRX_ENABLE, TRX_WARMUP, ENV_DET, SPARE and DATA_PCMN_1. When IoInterface is open, a getter calls
' its register's Read_ routine and then returns the backing field. A setter first calls that Read_
' routine if READ_MODIFY_WRITE is set, then stores the value, then calls the register's Write_
' routine if the interface is open. All fields in a region share one Read_/Write_ pair, so
' accessing any one field costs a transfer of its whole register. Each access ends by raising
' NotifyPropertyRead or NotifyPropertyChanged with the property's own name.
Imports System.ComponentModel

Partial Public Class F5701

#Region "ADC_CLK Register Property"

    ''' <summary>
    ''' BASE_CLK_CTRL shares the ADC_CLK register with ADC_CLK_HIGH and ADC_CLK_LOW. All three call
    ''' the same Read_ADC_CLK and Write_ADC_CLK, so changing one field issues a transfer for the
    ''' whole register, not for this field alone.
    ''' </summary>
    Public Overridable Property BASE_CLK_CTRL As UShort
        Get
            ' The device is read on every get while the interface is open, and nothing is cached
            ' between calls. Reading BASE_CLK_CTRL, ADC_CLK_HIGH and ADC_CLK_LOW one after another
            ' makes three Read_ADC_CLK calls. With the interface closed, the getter returns
            ' whatever pvt_BASE_CLK_CTRL last held.
            If IoInterface.IsOpen Then Read_ADC_CLK()
            ' The read notice is raised whether or not the device was actually read. The string
            ' must match the property name exactly, or listeners keyed on the name will miss it.
            NotifyPropertyRead("BASE_CLK_CTRL")
            Return pvt_BASE_CLK_CTRL
        End Get
        Set(ByVal value As UShort)
            ' The read comes before the assignment below, so anything Read_ADC_CLK loads into the
            ' backing fields cannot overwrite the value being set.
            If READ_MODIFY_WRITE Then Read_ADC_CLK()
            ' No range check or masking is done here. Any UShort from 0 to 65535 is stored exactly
            ' as given.
            pvt_BASE_CLK_CTRL = value
            ' Write_ADC_CLK takes no argument, so the new value reaches it only through
            ' pvt_BASE_CLK_CTRL. If the field were assigned after this call, the old value would
            ' be sent.
            If IoInterface.IsOpen Then Write_ADC_CLK()
            ' This fires even when the interface is closed and nothing was written. A listener can
            ' therefore see a value that the device has not received.
            NotifyPropertyChanged("BASE_CLK_CTRL")
        End Set
    End Property

    ''' <summary>
    ''' Worked case, with READ_MODIFY_WRITE True and the interface open: setting ADC_CLK_HIGH = 5
    ''' calls Read_ADC_CLK, stores 5, calls Write_ADC_CLK and then raises the change notice. That is
    ''' two device transfers for one assignment.
    ''' </summary>
    Public Overridable Property ADC_CLK_HIGH As UShort
        Get
            If IoInterface.IsOpen Then Read_ADC_CLK()
            NotifyPropertyRead("ADC_CLK_HIGH")
            Return pvt_ADC_CLK_HIGH
        End Get
        Set(ByVal value As UShort)
            ' With READ_MODIFY_WRITE False the same assignment costs one transfer, the write
            ' alone.
            If READ_MODIFY_WRITE Then Read_ADC_CLK()
            pvt_ADC_CLK_HIGH = value
            If IoInterface.IsOpen Then Write_ADC_CLK()
            NotifyPropertyChanged("ADC_CLK_HIGH")
        End Set
    End Property

    Public Overridable Property ADC_CLK_LOW As UShort
        Get
            ' If Read_ADC_CLK throws, the exception leaves the getter at this point, so no read
            ' notice is raised and no value is returned.
            If IoInterface.IsOpen Then Read_ADC_CLK()
            NotifyPropertyRead("ADC_CLK_LOW")
            Return pvt_ADC_CLK_LOW
        End Get
        Set(ByVal value As UShort)
            ' If this read throws, pvt_ADC_CLK_LOW keeps its previous value, no write is attempted
            ' and no change notice is raised.
            If READ_MODIFY_WRITE Then Read_ADC_CLK()
            pvt_ADC_CLK_LOW = value
            If IoInterface.IsOpen Then Write_ADC_CLK()
            NotifyPropertyChanged("ADC_CLK_LOW")
        End Set
    End Property

#End Region

#Region "OTP_CTRL Register Property"

    ''' <summary>
    ''' Write-only, so NotifyPropertyRead is never raised for OTP_FSM_START and the stored value
    ''' cannot be read back through this property. Unlike the readable OTP_CTRL fields, the setter
    ''' skips Read_OTP_CTRL even when READ_MODIFY_WRITE is True, so the only device access is the
    ''' write.
    ''' </summary>
    Public Overridable WriteOnly Property OTP_FSM_START As UShort
        Set(ByVal value As UShort)
            ' The field is stored before the write for the same reason as in the readable setters:
            ' Write_OTP_CTRL gets no argument.
            pvt_OTP_FSM_START = value
            ' The new value is not compared with the old one. Assigning the same value twice calls
            ' Write_OTP_CTRL twice while the interface is open.
            If IoInterface.IsOpen Then Write_OTP_CTRL()
            NotifyPropertyChanged("OTP_FSM_START")
        End Set
    End Property
    ''' <summary>
    ''' OTP_ECC_DIS is one of ten properties on OTP_CTRL: eight read/write and two write-only
    ''' (OTP_FSM_START and OTP_DIN_LATCH). All ten send their changes through the single
    ''' Write_OTP_CTRL call.
    ''' </summary>
    Public Overridable Property OTP_ECC_DIS As UShort
        Get
            If IoInterface.IsOpen Then Read_OTP_CTRL()
            NotifyPropertyRead("OTP_ECC_DIS")
            Return pvt_OTP_ECC_DIS
        End Get
        Set(ByVal value As UShort)
            ' This is the read-modify-write step that the two write-only OTP_CTRL setters leave
            ' out.
            If READ_MODIFY_WRITE Then Read_OTP_CTRL()
            pvt_OTP_ECC_DIS = value
            If IoInterface.IsOpen Then Write_OTP_CTRL()
            NotifyPropertyChanged("OTP_ECC_DIS")
        End Set
    End Property
    ''' <summary>
    ''' Follows the same pattern as OTP_FSM_START: store the value and write, with no preceding read
    ''' and no getter.
    ''' </summary>
    Public Overridable WriteOnly Property OTP_DIN_LATCH As UShort
        Set(ByVal value As UShort)
            pvt_OTP_DIN_LATCH = value
            If IoInterface.IsOpen Then Write_OTP_CTRL()
            NotifyPropertyChanged("OTP_DIN_LATCH")
        End Set
    End Property
    ''' <summary>
    ''' Uses the usual OTP_CTRL read/write pattern. Each set is its own Write_OTP_CTRL, independent
    ''' of the other OTP_CTRL fields.
    ''' </summary>
    Public Overridable Property OTP_WR_BIT As UShort
        Get
            If IoInterface.IsOpen Then Read_OTP_CTRL()
            NotifyPropertyRead("OTP_WR_BIT")
            Return pvt_OTP_WR_BIT
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_OTP_CTRL()
            pvt_OTP_WR_BIT = value
            If IoInterface.IsOpen Then Write_OTP_CTRL()
            NotifyPropertyChanged("OTP_WR_BIT")
        End Set
    End Property
    ''' <summary>
    ''' OTP_RW_ADDRESS is a plain UShort like the flag fields. This property sets no width, so any
    ''' limit on the address comes only from what Write_OTP_CTRL and the device accept.
    ''' </summary>
    Public Overridable Property OTP_RW_ADDRESS As UShort
        Get
            If IoInterface.IsOpen Then Read_OTP_CTRL()
            NotifyPropertyRead("OTP_RW_ADDRESS")
            Return pvt_OTP_RW_ADDRESS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_OTP_CTRL()
            ' Setting several OTP_CTRL fields one after another produces one Write_OTP_CTRL per
            ' assignment. The device therefore sees each intermediate register state, in the order
            ' the properties are assigned. Callers that depend on a sequence must assign the
            ' fields in that order.
            pvt_OTP_RW_ADDRESS = value
            If IoInterface.IsOpen Then Write_OTP_CTRL()
            NotifyPropertyChanged("OTP_RW_ADDRESS")
        End Set
    End Property
    ''' <summary>
    ''' OTP_PROG sits in the same register as OTP_RW_ADDRESS and OTP_WR_BIT. Setting it writes the
    ''' register state built up from the earlier assignments, not OTP_PROG alone.
    ''' </summary>
    Public Overridable Property OTP_PROG As UShort
        Get
            If IoInterface.IsOpen Then Read_OTP_CTRL()
            NotifyPropertyRead("OTP_PROG")
            Return pvt_OTP_PROG
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_OTP_CTRL()
            pvt_OTP_PROG = value
            If IoInterface.IsOpen Then Write_OTP_CTRL()
            NotifyPropertyChanged("OTP_PROG")
        End Set
    End Property
    ''' <summary>
    ''' OTP_POR uses the standard getter and setter of this region: Read_OTP_CTRL before returning,
    ''' and an optional read, then store and write.
    ''' </summary>
    Public Overridable Property OTP_POR As UShort
        Get
            If IoInterface.IsOpen Then Read_OTP_CTRL()
            NotifyPropertyRead("OTP_POR")
            Return pvt_OTP_POR
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_OTP_CTRL()
            pvt_OTP_POR = value
            If IoInterface.IsOpen Then Write_OTP_CTRL()
            NotifyPropertyChanged("OTP_POR")
        End Set
    End Property
    ''' <summary>
    ''' OTP_CUR behaves the same way, with its own backing field pvt_OTP_CUR.
    ''' </summary>
    Public Overridable Property OTP_CUR As UShort
        Get
            If IoInterface.IsOpen Then Read_OTP_CTRL()
            NotifyPropertyRead("OTP_CUR")
            Return pvt_OTP_CUR
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_OTP_CTRL()
            pvt_OTP_CUR = value
            If IoInterface.IsOpen Then Write_OTP_CTRL()
            NotifyPropertyChanged("OTP_CUR")
        End Set
    End Property
    ''' <summary>
    ''' OTP_READ is readable and writable like the other flags. Getting it still calls Read_OTP_CTRL
    ''' first whenever the interface is open.
    ''' </summary>
    Public Overridable Property OTP_READ As UShort
        Get
            If IoInterface.IsOpen Then Read_OTP_CTRL()
            NotifyPropertyRead("OTP_READ")
            Return pvt_OTP_READ
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_OTP_CTRL()
            pvt_OTP_READ = value
            If IoInterface.IsOpen Then Write_OTP_CTRL()
            NotifyPropertyChanged("OTP_READ")
        End Set
    End Property
    ''' <summary>
    ''' OTP_EN is the last OTP_CTRL field. Its setter, like the others, raises NotifyPropertyChanged
    ''' only after the write call returns, so listeners hear of the change after the device access.
    ''' </summary>
    Public Overridable Property OTP_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_OTP_CTRL()
            NotifyPropertyRead("OTP_EN")
            Return pvt_OTP_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_OTP_CTRL()
            pvt_OTP_EN = value
            If IoInterface.IsOpen Then Write_OTP_CTRL()
            NotifyPropertyChanged("OTP_EN")
        End Set
    End Property

#End Region

#Region "OTP_ECC_STATUS Register Property"

    ''' <summary>
    ''' Read-only, with no setter. Nothing in this class part assigns pvt_OTP_ECC_UCOR, so its value
    ''' comes only from whatever Read_OTP_ECC_STATUS does.
    ''' </summary>
    Public Overridable ReadOnly Property OTP_ECC_UCOR As UShort
        Get
            ' Each of the two status getters does its own Read_OTP_ECC_STATUS. Reading
            ' OTP_ECC_UCOR and then OTP_ECC_COR makes two reads, so the pair can reflect two
            ' different moments.
            If IoInterface.IsOpen Then Read_OTP_ECC_STATUS()
            NotifyPropertyRead("OTP_ECC_UCOR")
            Return pvt_OTP_ECC_UCOR
        End Get
    End Property
    Public Overridable ReadOnly Property OTP_ECC_COR As UShort
        Get
            ' When the interface is closed, neither status getter touches the device. Both return
            ' the last stored values.
            If IoInterface.IsOpen Then Read_OTP_ECC_STATUS()
            NotifyPropertyRead("OTP_ECC_COR")
            Return pvt_OTP_ECC_COR
        End Get
    End Property

#End Region

#Region "PCM_CTRL Register Property"

    ''' <summary>
    ''' RSV_PCM_CTRL is read-only, while the other three PCM_CTRL fields are writable. Assigning
    ''' those fields still goes through the same Write_PCM_CTRL call, and this property cannot
    ''' change pvt_RSV_PCM_CTRL.
    ''' </summary>
    Public Overridable ReadOnly Property RSV_PCM_CTRL As UShort
        Get
            If IoInterface.IsOpen Then Read_PCM_CTRL()
            NotifyPropertyRead("RSV_PCM_CTRL")
            Return pvt_RSV_PCM_CTRL
        End Get
    End Property
    ''' <summary>
    ''' PCM_CLK_DIV is stored and written exactly as given. No divider arithmetic or check for zero
    ''' happens in this property.
    ''' </summary>
    Public Overridable Property PCM_CLK_DIV As UShort
        Get
            If IoInterface.IsOpen Then Read_PCM_CTRL()
            NotifyPropertyRead("PCM_CLK_DIV")
            Return pvt_PCM_CLK_DIV
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_PCM_CTRL()
            pvt_PCM_CLK_DIV = value
            If IoInterface.IsOpen Then Write_PCM_CTRL()
            NotifyPropertyChanged("PCM_CLK_DIV")
        End Set
    End Property
    ''' <summary>
    ''' PCM_CH_SEL follows the same read-modify-write path on PCM_CTRL as PCM_CLK_DIV.
    ''' </summary>
    Public Overridable Property PCM_CH_SEL As UShort
        Get
            If IoInterface.IsOpen Then Read_PCM_CTRL()
            NotifyPropertyRead("PCM_CH_SEL")
            Return pvt_PCM_CH_SEL
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_PCM_CTRL()
            pvt_PCM_CH_SEL = value
            If IoInterface.IsOpen Then Write_PCM_CTRL()
            NotifyPropertyChanged("PCM_CH_SEL")
        End Set
    End Property
    ''' <summary>
    ''' PCM_START has no edge handling: setting PCM_START = 1 twice makes two Write_PCM_CTRL calls
    ''' with the same field value. Reading it back calls Read_PCM_CTRL, so it reports the register's
    ''' current state whenever the interface is open.
    ''' </summary>
    Public Overridable Property PCM_START As UShort
        Get
            If IoInterface.IsOpen Then Read_PCM_CTRL()
            NotifyPropertyRead("PCM_START")
            Return pvt_PCM_START
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_PCM_CTRL()
            pvt_PCM_START = value
            If IoInterface.IsOpen Then Write_PCM_CTRL()
            NotifyPropertyChanged("PCM_START")
        End Set
    End Property

#End Region

#Region "TRX_ENABLE Register Property"

    ''' <summary>
    ''' TRX_ENABLE carries sixteen properties: eight on the TX side and eight on the RX side. They
    ''' match the TRX_WARMUP region name for name, but the two regions use separate Read_/Write_
    ''' pairs and separate backing fields. Setting TX_BIAS_EN does not change TX_BIAS_WU.
    ''' </summary>
    Public Overridable Property TX_BIAS_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_ENABLE()
            NotifyPropertyRead("TX_BIAS_EN")
            Return pvt_TX_BIAS_EN
        End Get
        Set(ByVal value As UShort)
            ' With READ_MODIFY_WRITE set, each enable assignment reads TRX_ENABLE again. Switching
            ' all sixteen enables one by one therefore costs thirty-two transfers while the
            ' interface is open.
            If READ_MODIFY_WRITE Then Read_TRX_ENABLE()
            pvt_TX_BIAS_EN = value
            ' Only pvt_TX_BIAS_EN was changed above. Whatever Write_TRX_ENABLE sends for the other
            ' fields comes from state this setter did not touch.
            If IoInterface.IsOpen Then Write_TRX_ENABLE()
            NotifyPropertyChanged("TX_BIAS_EN")
        End Set
    End Property
    ''' <summary>
    ''' TX_PA_EN uses the same path as TX_BIAS_EN on the same register.
    ''' </summary>
    Public Overridable Property TX_PA_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_ENABLE()
            NotifyPropertyRead("TX_PA_EN")
            Return pvt_TX_PA_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_ENABLE()
            pvt_TX_PA_EN = value
            If IoInterface.IsOpen Then Write_TRX_ENABLE()
            NotifyPropertyChanged("TX_PA_EN")
        End Set
    End Property
    ''' <summary>
    ''' TX_DRV_EN follows the same pattern, with its own backing field.
    ''' </summary>
    Public Overridable Property TX_DRV_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_ENABLE()
            NotifyPropertyRead("TX_DRV_EN")
            Return pvt_TX_DRV_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_ENABLE()
            pvt_TX_DRV_EN = value
            If IoInterface.IsOpen Then Write_TRX_ENABLE()
            NotifyPropertyChanged("TX_DRV_EN")
        End Set
    End Property
    ''' <summary>
    ''' TX_MXR_EN follows the same pattern, with its own backing field.
    ''' </summary>
    Public Overridable Property TX_MXR_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_ENABLE()
            NotifyPropertyRead("TX_MXR_EN")
            Return pvt_TX_MXR_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_ENABLE()
            pvt_TX_MXR_EN = value
            If IoInterface.IsOpen Then Write_TRX_ENABLE()
            NotifyPropertyChanged("TX_MXR_EN")
        End Set
    End Property
    ''' <summary>
    ''' TX_LO_DRV_EN is distinct from RX_LO_DRV_EN further down, although both end in the same
    ''' Write_TRX_ENABLE.
    ''' </summary>
    Public Overridable Property TX_LO_DRV_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_ENABLE()
            NotifyPropertyRead("TX_LO_DRV_EN")
            Return pvt_TX_LO_DRV_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_ENABLE()
            pvt_TX_LO_DRV_EN = value
            If IoInterface.IsOpen Then Write_TRX_ENABLE()
            NotifyPropertyChanged("TX_LO_DRV_EN")
        End Set
    End Property
    ''' <summary>
    ''' TXVGA_BIAS_EN, TXVGA2_EN and TXVGA1_EN are three separate fields. Each has its own backing
    ''' field and its own notification name.
    ''' </summary>
    Public Overridable Property TXVGA_BIAS_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_ENABLE()
            NotifyPropertyRead("TXVGA_BIAS_EN")
            Return pvt_TXVGA_BIAS_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_ENABLE()
            pvt_TXVGA_BIAS_EN = value
            If IoInterface.IsOpen Then Write_TRX_ENABLE()
            NotifyPropertyChanged("TXVGA_BIAS_EN")
        End Set
    End Property
    Public Overridable Property TXVGA2_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_ENABLE()
            NotifyPropertyRead("TXVGA2_EN")
            Return pvt_TXVGA2_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_ENABLE()
            pvt_TXVGA2_EN = value
            If IoInterface.IsOpen Then Write_TRX_ENABLE()
            NotifyPropertyChanged("TXVGA2_EN")
        End Set
    End Property
    Public Overridable Property TXVGA1_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_ENABLE()
            NotifyPropertyRead("TXVGA1_EN")
            Return pvt_TXVGA1_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_ENABLE()
            pvt_TXVGA1_EN = value
            If IoInterface.IsOpen Then Write_TRX_ENABLE()
            NotifyPropertyChanged("TXVGA1_EN")
        End Set
    End Property
    ''' <summary>
    ''' RX_BIAS_EN starts the RX fields, which share the register with the TX fields above. Any RX
    ''' enable assignment also rewrites the register through Write_TRX_ENABLE.
    ''' </summary>
    Public Overridable Property RX_BIAS_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_ENABLE()
            NotifyPropertyRead("RX_BIAS_EN")
            Return pvt_RX_BIAS_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_ENABLE()
            pvt_RX_BIAS_EN = value
            If IoInterface.IsOpen Then Write_TRX_ENABLE()
            NotifyPropertyChanged("RX_BIAS_EN")
        End Set
    End Property
    ''' <summary>
    ''' RX_LNA1_EN and RX_LNA2_EN are independent properties. Setting one does not set the other in
    ''' this code.
    ''' </summary>
    Public Overridable Property RX_LNA1_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_ENABLE()
            NotifyPropertyRead("RX_LNA1_EN")
            Return pvt_RX_LNA1_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_ENABLE()
            pvt_RX_LNA1_EN = value
            If IoInterface.IsOpen Then Write_TRX_ENABLE()
            NotifyPropertyChanged("RX_LNA1_EN")
        End Set
    End Property
    Public Overridable Property RX_LNA2_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_ENABLE()
            NotifyPropertyRead("RX_LNA2_EN")
            Return pvt_RX_LNA2_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_ENABLE()
            pvt_RX_LNA2_EN = value
            If IoInterface.IsOpen Then Write_TRX_ENABLE()
            NotifyPropertyChanged("RX_LNA2_EN")
        End Set
    End Property
    Public Overridable Property RX_MXR_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_ENABLE()
            NotifyPropertyRead("RX_MXR_EN")
            Return pvt_RX_MXR_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_ENABLE()
            pvt_RX_MXR_EN = value
            If IoInterface.IsOpen Then Write_TRX_ENABLE()
            NotifyPropertyChanged("RX_MXR_EN")
        End Set
    End Property
    ''' <summary>
    ''' RX_LO_DRV_EN follows the same pattern as the other RX enables.
    ''' </summary>
    Public Overridable Property RX_LO_DRV_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_ENABLE()
            NotifyPropertyRead("RX_LO_DRV_EN")
            Return pvt_RX_LO_DRV_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_ENABLE()
            pvt_RX_LO_DRV_EN = value
            If IoInterface.IsOpen Then Write_TRX_ENABLE()
            NotifyPropertyChanged("RX_LO_DRV_EN")
        End Set
    End Property
    Public Overridable Property RXVGA_BIAS_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_ENABLE()
            NotifyPropertyRead("RXVGA_BIAS_EN")
            Return pvt_RXVGA_BIAS_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_ENABLE()
            pvt_RXVGA_BIAS_EN = value
            If IoInterface.IsOpen Then Write_TRX_ENABLE()
            NotifyPropertyChanged("RXVGA_BIAS_EN")
        End Set
    End Property
    Public Overridable Property RXVGA2_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_ENABLE()
            NotifyPropertyRead("RXVGA2_EN")
            Return pvt_RXVGA2_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_ENABLE()
            pvt_RXVGA2_EN = value
            If IoInterface.IsOpen Then Write_TRX_ENABLE()
            NotifyPropertyChanged("RXVGA2_EN")
        End Set
    End Property
    ''' <summary>
    ''' RXVGA1_EN is the last of the sixteen TRX_ENABLE properties.
    ''' </summary>
    Public Overridable Property RXVGA1_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_ENABLE()
            NotifyPropertyRead("RXVGA1_EN")
            Return pvt_RXVGA1_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_ENABLE()
            pvt_RXVGA1_EN = value
            If IoInterface.IsOpen Then Write_TRX_ENABLE()
            NotifyPropertyChanged("RXVGA1_EN")
        End Set
    End Property

#End Region

#Region "TRX_WARMUP Register Property"

    ''' <summary>
    ''' TRX_WARMUP repeats the sixteen TRX_ENABLE names with a _WU suffix and uses Read_TRX_WARMUP
    ''' and Write_TRX_WARMUP. Values here reach the device only through that pair.
    ''' </summary>
    Public Overridable Property TX_BIAS_WU As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_WARMUP()
            NotifyPropertyRead("TX_BIAS_WU")
            Return pvt_TX_BIAS_WU
        End Get
        Set(ByVal value As UShort)
            ' The read-modify-write read comes before storing the new value, as in every writable
            ' region here.
            If READ_MODIFY_WRITE Then Read_TRX_WARMUP()
            pvt_TX_BIAS_WU = value
            ' The value is a raw UShort. This setter applies no unit conversion or scaling.
            If IoInterface.IsOpen Then Write_TRX_WARMUP()
            NotifyPropertyChanged("TX_BIAS_WU")
        End Set
    End Property
    Public Overridable Property TX_PA_WU As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_WARMUP()
            NotifyPropertyRead("TX_PA_WU")
            Return pvt_TX_PA_WU
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_WARMUP()
            pvt_TX_PA_WU = value
            If IoInterface.IsOpen Then Write_TRX_WARMUP()
            NotifyPropertyChanged("TX_PA_WU")
        End Set
    End Property
    Public Overridable Property TX_DRV_WU As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_WARMUP()
            NotifyPropertyRead("TX_DRV_WU")
            Return pvt_TX_DRV_WU
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_WARMUP()
            pvt_TX_DRV_WU = value
            If IoInterface.IsOpen Then Write_TRX_WARMUP()
            NotifyPropertyChanged("TX_DRV_WU")
        End Set
    End Property
    Public Overridable Property TX_MXR_WU As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_WARMUP()
            NotifyPropertyRead("TX_MXR_WU")
            Return pvt_TX_MXR_WU
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_WARMUP()
            pvt_TX_MXR_WU = value
            If IoInterface.IsOpen Then Write_TRX_WARMUP()
            NotifyPropertyChanged("TX_MXR_WU")
        End Set
    End Property
    Public Overridable Property TX_LO_DRV_WU As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_WARMUP()
            NotifyPropertyRead("TX_LO_DRV_WU")
            Return pvt_TX_LO_DRV_WU
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_WARMUP()
            pvt_TX_LO_DRV_WU = value
            If IoInterface.IsOpen Then Write_TRX_WARMUP()
            NotifyPropertyChanged("TX_LO_DRV_WU")
        End Set
    End Property
    Public Overridable Property TXVGA_BIAS_WU As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_WARMUP()
            NotifyPropertyRead("TXVGA_BIAS_WU")
            Return pvt_TXVGA_BIAS_WU
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_WARMUP()
            pvt_TXVGA_BIAS_WU = value
            If IoInterface.IsOpen Then Write_TRX_WARMUP()
            NotifyPropertyChanged("TXVGA_BIAS_WU")
        End Set
    End Property
    Public Overridable Property TXVGA2_WU As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_WARMUP()
            NotifyPropertyRead("TXVGA2_WU")
            Return pvt_TXVGA2_WU
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_WARMUP()
            pvt_TXVGA2_WU = value
            If IoInterface.IsOpen Then Write_TRX_WARMUP()
            NotifyPropertyChanged("TXVGA2_WU")
        End Set
    End Property
    Public Overridable Property TXVGA1_WU As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_WARMUP()
            NotifyPropertyRead("TXVGA1_WU")
            Return pvt_TXVGA1_WU
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_WARMUP()
            pvt_TXVGA1_WU = value
            If IoInterface.IsOpen Then Write_TRX_WARMUP()
            NotifyPropertyChanged("TXVGA1_WU")
        End Set
    End Property
    ''' <summary>
    ''' RX_BIAS_WU starts the RX half of the warm-up fields, on the same register as the TX half.
    ''' </summary>
    Public Overridable Property RX_BIAS_WU As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_WARMUP()
            NotifyPropertyRead("RX_BIAS_WU")
            Return pvt_RX_BIAS_WU
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_WARMUP()
            pvt_RX_BIAS_WU = value
            If IoInterface.IsOpen Then Write_TRX_WARMUP()
            NotifyPropertyChanged("RX_BIAS_WU")
        End Set
    End Property
    Public Overridable Property RX_LNA1_WU As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_WARMUP()
            NotifyPropertyRead("RX_LNA1_WU")
            Return pvt_RX_LNA1_WU
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_WARMUP()
            pvt_RX_LNA1_WU = value
            If IoInterface.IsOpen Then Write_TRX_WARMUP()
            NotifyPropertyChanged("RX_LNA1_WU")
        End Set
    End Property
    Public Overridable Property RX_LNA2_WU As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_WARMUP()
            NotifyPropertyRead("RX_LNA2_WU")
            Return pvt_RX_LNA2_WU
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_WARMUP()
            pvt_RX_LNA2_WU = value
            If IoInterface.IsOpen Then Write_TRX_WARMUP()
            NotifyPropertyChanged("RX_LNA2_WU")
        End Set
    End Property
    Public Overridable Property RX_MXR_WU As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_WARMUP()
            NotifyPropertyRead("RX_MXR_WU")
            Return pvt_RX_MXR_WU
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_WARMUP()
            pvt_RX_MXR_WU = value
            If IoInterface.IsOpen Then Write_TRX_WARMUP()
            NotifyPropertyChanged("RX_MXR_WU")
        End Set
    End Property
    Public Overridable Property RX_LO_DRV_WU As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_WARMUP()
            NotifyPropertyRead("RX_LO_DRV_WU")
            Return pvt_RX_LO_DRV_WU
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_WARMUP()
            pvt_RX_LO_DRV_WU = value
            If IoInterface.IsOpen Then Write_TRX_WARMUP()
            NotifyPropertyChanged("RX_LO_DRV_WU")
        End Set
    End Property
    Public Overridable Property RXVGA_BIAS_WU As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_WARMUP()
            NotifyPropertyRead("RXVGA_BIAS_WU")
            Return pvt_RXVGA_BIAS_WU
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_WARMUP()
            pvt_RXVGA_BIAS_WU = value
            If IoInterface.IsOpen Then Write_TRX_WARMUP()
            NotifyPropertyChanged("RXVGA_BIAS_WU")
        End Set
    End Property
    Public Overridable Property RXVGA2_WU As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_WARMUP()
            NotifyPropertyRead("RXVGA2_WU")
            Return pvt_RXVGA2_WU
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_WARMUP()
            pvt_RXVGA2_WU = value
            If IoInterface.IsOpen Then Write_TRX_WARMUP()
            NotifyPropertyChanged("RXVGA2_WU")
        End Set
    End Property
    ''' <summary>
    ''' RXVGA1_WU is the last field of TRX_WARMUP.
    ''' </summary>
    Public Overridable Property RXVGA1_WU As UShort
        Get
            If IoInterface.IsOpen Then Read_TRX_WARMUP()
            NotifyPropertyRead("RXVGA1_WU")
            Return pvt_RXVGA1_WU
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TRX_WARMUP()
            pvt_RXVGA1_WU = value
            If IoInterface.IsOpen Then Write_TRX_WARMUP()
            NotifyPropertyChanged("RXVGA1_WU")
        End Set
    End Property

#End Region

#Region "ENV_DET Register Property"

    ''' <summary>
    ''' ENV_DET carries seven read/write fields: ENV_EN, ENV_GAIN and five _CTRL fields. All of them
    ''' go through Read_ENV_DET and Write_ENV_DET.
    ''' </summary>
    Public Overridable Property ENV_EN As UShort
        Get
            If IoInterface.IsOpen Then Read_ENV_DET()
            NotifyPropertyRead("ENV_EN")
            Return pvt_ENV_EN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_ENV_DET()
            pvt_ENV_EN = value
            If IoInterface.IsOpen Then Write_ENV_DET()
            NotifyPropertyChanged("ENV_EN")
        End Set
    End Property
    ''' <summary>
    ''' ENV_GAIN is stored as given, with no limit checked here.
    ''' </summary>
    Public Overridable Property ENV_GAIN As UShort
        Get
            If IoInterface.IsOpen Then Read_ENV_DET()
            NotifyPropertyRead("ENV_GAIN")
            Return pvt_ENV_GAIN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_ENV_DET()
            pvt_ENV_GAIN = value
            If IoInterface.IsOpen Then Write_ENV_DET()
            NotifyPropertyChanged("ENV_GAIN")
        End Set
    End Property
    ''' <summary>
    ''' ENV_DET_CTRL follows the same pattern, with its own backing field.
    ''' </summary>
    Public Overridable Property ENV_DET_CTRL As UShort
        Get
            If IoInterface.IsOpen Then Read_ENV_DET()
            NotifyPropertyRead("ENV_DET_CTRL")
            Return pvt_ENV_DET_CTRL
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_ENV_DET()
            pvt_ENV_DET_CTRL = value
            If IoInterface.IsOpen Then Write_ENV_DET()
            NotifyPropertyChanged("ENV_DET_CTRL")
        End Set
    End Property
    Public Overridable Property ENV_CH_CTRL As UShort
        Get
            If IoInterface.IsOpen Then Read_ENV_DET()
            NotifyPropertyRead("ENV_CH_CTRL")
            Return pvt_ENV_CH_CTRL
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_ENV_DET()
            pvt_ENV_CH_CTRL = value
            If IoInterface.IsOpen Then Write_ENV_DET()
            NotifyPropertyChanged("ENV_CH_CTRL")
        End Set
    End Property
    ''' <summary>
    ''' ENV_BUFF_CTRL and ENV_BUFF2_CTRL are separate fields with separate backing fields and
    ''' notification names.
    ''' </summary>
    Public Overridable Property ENV_BUFF_CTRL As UShort
        Get
            If IoInterface.IsOpen Then Read_ENV_DET()
            NotifyPropertyRead("ENV_BUFF_CTRL")
            Return pvt_ENV_BUFF_CTRL
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_ENV_DET()
            pvt_ENV_BUFF_CTRL = value
            If IoInterface.IsOpen Then Write_ENV_DET()
            NotifyPropertyChanged("ENV_BUFF_CTRL")
        End Set
    End Property
    Public Overridable Property ENV_AMP_CTRL As UShort
        Get
            If IoInterface.IsOpen Then Read_ENV_DET()
            NotifyPropertyRead("ENV_AMP_CTRL")
            Return pvt_ENV_AMP_CTRL
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_ENV_DET()
            pvt_ENV_AMP_CTRL = value
            If IoInterface.IsOpen Then Write_ENV_DET()
            NotifyPropertyChanged("ENV_AMP_CTRL")
        End Set
    End Property
    ''' <summary>
    ''' ENV_BUFF2_CTRL is the last ENV_DET field.
    ''' </summary>
    Public Overridable Property ENV_BUFF2_CTRL As UShort
        Get
            If IoInterface.IsOpen Then Read_ENV_DET()
            NotifyPropertyRead("ENV_BUFF2_CTRL")
            Return pvt_ENV_BUFF2_CTRL
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_ENV_DET()
            pvt_ENV_BUFF2_CTRL = value
            If IoInterface.IsOpen Then Write_ENV_DET()
            NotifyPropertyChanged("ENV_BUFF2_CTRL")
        End Set
    End Property

#End Region

#Region "SPARE Register Property"

    ''' <summary>
    ''' RSV_SPARE is writable, unlike RSV_PCM_CTRL and RSV_DATA_PCMN_1, so it takes the full
    ''' read-modify-write path on the SPARE register.
    ''' </summary>
    Public Overridable Property RSV_SPARE As UShort
        Get
            If IoInterface.IsOpen Then Read_SPARE()
            NotifyPropertyRead("RSV_SPARE")
            Return pvt_RSV_SPARE
        End Get
        Set(ByVal value As UShort)
            ' SPARE has a single field, so this read only matters if Read_SPARE itself has
            ' effects. The value being stored replaces pvt_RSV_SPARE whether or not the read ran.
            If READ_MODIFY_WRITE Then Read_SPARE()
            pvt_RSV_SPARE = value
            If IoInterface.IsOpen Then Write_SPARE()
            NotifyPropertyChanged("RSV_SPARE")
        End Set
    End Property

#End Region

#Region "DATA_PCMN_1 Property"

    ''' <summary>
    ''' Read-only. Unlike every other getter here, it passes the index 1 to Read_DATA_PCMN instead
    ''' of calling a routine dedicated to one register.
    ''' </summary>
    Public Overridable ReadOnly Property RSV_DATA_PCMN_1 As UShort
        Get
            ' With the interface closed, no read happens and pvt_RSV_DATA_PCMN_1 is returned as
            ' last stored.
            If IoInterface.IsOpen Then Read_DATA_PCMN(1)
            NotifyPropertyRead("RSV_DATA_PCMN_1")
            Return pvt_RSV_DATA_PCMN_1
        End Get
    End Property

#End Region

End Class
