''' <summary>
''' Every function here returns a Short status: SUCCESS_NO_ERROR on success, otherwise one of the
''' negative codes below. The lowest code, -562, still fits in a Short. A CallbackDelegate passed to
''' d64h_di_event_callback must stay referenced in a field for as long as it is registered. The
''' pointer handed to native code does not keep the delegate alive, so the garbage collector could
''' collect it while the driver still calls it.
''' </summary>
Module D64H

    ''-----------------------------------------------------------------------
    ''
    '' d64h.bas
    '' Import file for Dn64 card VB6
    ''
    ''-----------------------------------------------------------------------

    Public Delegate Sub CallbackDelegate()

    '	Defined parameters for D64H
    '----------------------------------
    Public Const D64H_MaxCards As Integer = 16
    ''' <summary>
    ''' 255 is Byte.MaxValue, the type of every bCardID parameter, so the sentinel can be passed
    ''' without conversion.
    ''' </summary>
    Public Const INVALID_CARD_ID As Integer = 255
    ''' <summary>
    ''' 65535 is UShort.MaxValue, so it is the largest value the UShort parameters can carry.
    ''' Because this constant is typed Integer, it needs CUShort when Option Strict is on. The
    ''' conversion succeeds at exactly 65535 and would overflow at 65536.
    ''' </summary>
    Public Const PARAMETER_IGNORED As Integer = 65535


    '	Definitions for double buffer mode
    '	set command
    Public Const DOUBLE_BUFFER_MODE_ENABLE As Integer = 1
    ''' <summary>
    ''' These are the values for the wDblBufEnable parameter of the DI and DO dblbuf_mode calls.
    ''' </summary>
    Public Const DOUBLE_BUFFER_MODE_DISABLE As Integer = 0


    '	Definitions for internnal pacer
    Public Const TRIG_SOURCE_INT_PACER As Integer = 1
    ''' <summary>
    ''' Trigger sources are the plain values 1, 2 and 3, not bit flags. Pass exactly one of them as
    ''' wTrigSource and never Or them together.
    ''' </summary>
    Public Const TRIG_SOURCE_EXT_STROBE As Integer = 2
    Public Const TRIG_SOURCE_HANDSHAKE As Integer = 3

    '	Definition for event (used for d64h_di_event_callback)
    '	Event action
    Public Const DIEnd As Integer = 0
    ''' <summary>
    ''' DIEnd and DOEnd share the value 0. The number alone cannot tell an input end event from an
    ''' output end event; only the registration it was used with can.
    ''' </summary>
    Public Const DOEnd As Integer = 0
    ''' <summary>
    ''' DBEvent and TrigEvent are the other event types accepted as wEventType. Like the other
    ''' constants, they need CUShort under Option Strict.
    ''' </summary>
    Public Const DBEvent As Integer = 1
    Public Const TrigEvent As Integer = 2

    '	Event callback
    Public Const ADD_NOTIFICATION As Integer = 1
    ''' <summary>
    ''' These are the values for wEventEnable. Keep the delegate referenced until the call with
    ''' REMOVE_NOTIFICATION has returned.
    ''' </summary>
    Public Const REMOVE_NOTIFICATION As Integer = 0

    '	DI configuration parameter ranges
    Public Const DI_WAITING As Integer = 2
    ''' <summary>
    ''' Each DI option pair uses its own bit (2, 4, 8), and the alternative is always 0, so the
    ''' values never overlap. For example, DI_WAITING Or DI_TRIG_RISING Or IREQ_RISING = 2 + 4 + 8 =
    ''' 14, and each choice can still be read back with And.
    ''' </summary>
    Public Const DI_NOWAITING As Integer = 0
    Public Const DI_TRIG_RISING As Integer = 4
    Public Const DI_TRIG_FALLING As Integer = 0
    Public Const IREQ_RISING As Integer = 8
    Public Const IREQ_FALLING As Integer = 0

    '	DO configuration parameter ranges
    Public Const OREQ_ENABLE As Integer = 16
    ''' <summary>
    ''' The DO options continue the same bit sequence with 16 and 32, so they do not collide with
    ''' the DI bits 2, 4 and 8. Their alternatives are 0, as with the DI options.
    ''' </summary>
    Public Const OREQ_DISABLE As Integer = 0
    Public Const OTRIG_HIGH As Integer = 32
    Public Const OTRIG_LOW As Integer = 0

    ' SYNCH / ASYNCH operation mode
    Public Const SYNCH_OP As Integer = 1
    ''' <summary>
    ''' wSyncMode takes exactly one of these two values, so neither 0 nor 3 is among the defined
    ''' modes.
    ''' </summary>
    Public Const ASYNCH_OP As Integer = 2

    '	DI status
    '	dio status
    Public Const DI_OVERRUN_STATUS As Integer = &H1
    ''' <summary>
    ''' These are separate bits in the status word from d64h_conti_di_status or
    ''' d64h_conti_do_status. Test them with And rather than equality: a status of 3 means overrun
    ''' and underrun are both set.
    ''' </summary>
    Public Const DO_UNDERRUN_STATUS As Integer = &H2

    ''' <summary>
    ''' Zero is the only success value, and every error constant in this module is negative. So a
    ''' result below zero means failure, and the exact value says which one.
    ''' </summary>
    Public Const SUCCESS_NO_ERROR As Integer = 0

    '	Error code for D64H_ApiLayer
    '	D64H_ApiLayer base error
    Public Const ERROR_ROUTINE_FAIL_BASE As Integer = (-100)
    ''' <summary>
    ''' Routine-failure codes count down from the base: -100 - 2 = -102 for ERROR_DEVICE_OPEN,
    ''' through -100 - 22 = -122. Each code stays in the -1xx range.
    ''' </summary>
    Public Const ERROR_DEVICE_OPEN As Integer = (ERROR_ROUTINE_FAIL_BASE - 2)
    Public Const ERROR_DEVICE_CLOSE As Integer = (ERROR_ROUTINE_FAIL_BASE - 3)
    Public Const ERROR_DOUBLE_BUFFER_MODE As Integer = (ERROR_ROUTINE_FAIL_BASE - 4)
    Public Const ERROR_DI_CONFIG As Integer = (ERROR_ROUTINE_FAIL_BASE - 5)
    Public Const ERROR_DI_ASYNC_CLEAR As Integer = (ERROR_ROUTINE_FAIL_BASE - 6)
    Public Const ERROR_DI_ASYNC_CHECK As Integer = (ERROR_ROUTINE_FAIL_BASE - 7)
    Public Const ERROR_DI_ASYNC_HALF_READY As Integer = (ERROR_ROUTINE_FAIL_BASE - 8)
    Public Const ERROR_DI_PIO_READ As Integer = (ERROR_ROUTINE_FAIL_BASE - 9)
    Public Const ERROR_DO_CONFIG As Integer = (ERROR_ROUTINE_FAIL_BASE - 10)
    Public Const ERROR_DO_ASYNC_CLEAR As Integer = (ERROR_ROUTINE_FAIL_BASE - 11)
    Public Const ERROR_DO_ASYNC_CHECK As Integer = (ERROR_ROUTINE_FAIL_BASE - 12)
    Public Const ERROR_DO_PIO_READ As Integer = (ERROR_ROUTINE_FAIL_BASE - 13)
    Public Const ERROR_DO_PIO_WRITE As Integer = (ERROR_ROUTINE_FAIL_BASE - 14)
    Public Const ERROR_DO_PIO_LINE_WRITE As Integer = (ERROR_ROUTINE_FAIL_BASE - 15)
    Public Const ERROR_CONTINUE_DI_START As Integer = (ERROR_ROUTINE_FAIL_BASE - 16)
    Public Const ERROR_CONTINUE_DO_START As Integer = (ERROR_ROUTINE_FAIL_BASE - 17)
    Public Const ERROR_FIFO_STATUS_GET As Integer = (ERROR_ROUTINE_FAIL_BASE - 18)
    Public Const ERROR_DO_EXT_TRIGLINE_WRITE As Integer = (ERROR_ROUTINE_FAIL_BASE - 19)
    Public Const ERROR_DO_ASYNC_HALF_READY As Integer = (ERROR_ROUTINE_FAIL_BASE - 20)
    Public Const ERROR_DIGITAL_FILTER_SET As Integer = (ERROR_ROUTINE_FAIL_BASE - 21)
    Public Const ERROR_OREQ_WIDTH_SET As Integer = (ERROR_ROUTINE_FAIL_BASE - 22)

    '	D64H_ApiLayer error of invalid parameters
    Public Const ERROR_INVALID_PARAMETER_BASE As Integer = (-200)
    ''' <summary>
    ''' Invalid-parameter codes run from -201 to -221, one per parameter kind. A value in this range
    ''' means the call was rejected for its arguments.
    ''' </summary>
    Public Const ERROR_INVALID_CARD_ID As Integer = (ERROR_INVALID_PARAMETER_BASE - 1)
    Public Const ERROR_INVALID_SCANNED_INDEX As Integer = (ERROR_INVALID_PARAMETER_BASE - 2)
    Public Const ERROR_CARD_ID_DUPLICATED As Integer = (ERROR_INVALID_PARAMETER_BASE - 3)
    ''' <summary>
    ''' This value, -204, and ERROR_INVALID_DOUBLE_BUFFER_MODE, -212, are two distinct codes. A
    ''' check against one of them does not catch the other.
    ''' </summary>
    Public Const ERROR_INVILID_DOUBLE_BUFFER_MODE As Integer = (ERROR_INVALID_PARAMETER_BASE - 4)
    Public Const ERROR_INVALID_PORT_LINE As Integer = (ERROR_INVALID_PARAMETER_BASE - 5)
    Public Const ERROR_INVALID_TRIGGER_SOURCE As Integer = (ERROR_INVALID_PARAMETER_BASE - 6)
    Public Const ERROR_INVALID_TRIGGER_ENABLE As Integer = (ERROR_INVALID_PARAMETER_BASE - 7)
    Public Const ERROR_INVALID_TRIGGER_POLARITY As Integer = (ERROR_INVALID_PARAMETER_BASE - 8)
    Public Const ERROR_INVALID_IREQ_POLARITY As Integer = (ERROR_INVALID_PARAMETER_BASE - 9)
    Public Const ERROR_INVALID_OTRIG_LEVEL As Integer = (ERROR_INVALID_PARAMETER_BASE - 10)
    Public Const ERROR_INVALID_OREG_ENABLE As Integer = (ERROR_INVALID_PARAMETER_BASE - 11)
    Public Const ERROR_INVALID_DOUBLE_BUFFER_MODE As Integer = (ERROR_INVALID_PARAMETER_BASE - 12)
    Public Const ERROR_INVALID_SYNCH_OP_MODE As Integer = (ERROR_INVALID_PARAMETER_BASE - 13)
    Public Const ERROR_SAMPLE_COUNT_IS_ODD As Integer = (ERROR_INVALID_PARAMETER_BASE - 14)
    Public Const ERROR_INVALID_DO_ITERATIONS As Integer = (ERROR_INVALID_PARAMETER_BASE - 15)
    Public Const ERROR_INVALID_EVENT_ACTION As Integer = (ERROR_INVALID_PARAMETER_BASE - 16)
    Public Const ERROR_INVALID_CALLBACK_ADDRESS As Integer = (ERROR_INVALID_PARAMETER_BASE - 17)
    Public Const ERROR_INVALID_BUFFER_ADDRESS As Integer = (ERROR_INVALID_PARAMETER_BASE - 18)
    Public Const ERROR_INVALID_PATTERN_SIZE As Integer = (ERROR_INVALID_PARAMETER_BASE - 19)
    Public Const ERROR_INVALID_FILTER_SETTING As Integer = (ERROR_INVALID_PARAMETER_BASE - 20)
    Public Const ERROR_INVALID_OREG_WIDTH As Integer = (ERROR_INVALID_PARAMETER_BASE - 21)

    '	D64H_ApiLayer runtime error
    Public Const ERROR_RUNTIME_BASE As Integer = (-300)
    ''' <summary>
    ''' Runtime codes do not start right below the base. The first is -300 - 16 = -316, the set runs
    ''' through -326, then jumps to -361 and -362. Check for these exact values rather than assuming
    ''' a contiguous run.
    ''' </summary>
    Public Const ERROR_NO_CARD_FOUND As Integer = (ERROR_RUNTIME_BASE - 16)
    Public Const ERROR_MEMORY_MAP As Integer = (ERROR_RUNTIME_BASE - 17)
    Public Const ERROR_MEMORY_UNMAP As Integer = (ERROR_RUNTIME_BASE - 18)
    Public Const ERROR_ACCESS_VIOLATION_DATA_COPY As Integer = (ERROR_RUNTIME_BASE - 19)
    Public Const ERROR_VARIABLE_PITCH_SET As Integer = (ERROR_RUNTIME_BASE - 20)
    Public Const ERROR_DI_EVENT_ATTACH As Integer = (ERROR_RUNTIME_BASE - 21)
    Public Const ERROR_DI_EVENT_DETACH As Integer = (ERROR_RUNTIME_BASE - 22)
    Public Const ERROR_DO_EVENT_ATTACH As Integer = (ERROR_RUNTIME_BASE - 23)
    Public Const ERROR_DO_EVENT_DETACH As Integer = (ERROR_RUNTIME_BASE - 24)
    Public Const ERROR_EVENT_CREATE_FAILED As Integer = (ERROR_RUNTIME_BASE - 25)
    Public Const ERROR_OVERLAP_EVENT_CREATE As Integer = (ERROR_RUNTIME_BASE - 26)
    Public Const ERROR_IOCTL_FAILED As Integer = (ERROR_RUNTIME_BASE - 61)
    Public Const ERROR_UNDEFINED_EXCEPTION As Integer = (ERROR_RUNTIME_BASE - 62)

    '	Error Code for D64H_DioLayer 
    '	D64H_DioLayer error base
    Public Const ERROR_DIO_RUNTIME_BASE As Integer = (-500)
    ''' <summary>
    ''' Codes from -501 to -516 are grouped apart from the -1xx, -2xx and -3xx sets. Their range
    ''' alone shows which group an error belongs to.
    ''' </summary>
    Public Const ERROR_DEVICE_POWER_DOWN As Integer = (ERROR_DIO_RUNTIME_BASE - 1)
    Public Const ERROR_INVALID_MAPPED_ADDRESS As Integer = (ERROR_DIO_RUNTIME_BASE - 2)
    Public Const ERROR_BUFFER_NOT_ENOUGH As Integer = (ERROR_DIO_RUNTIME_BASE - 3)
    Public Const ERROR_DMA_NOT_AVAILABLE As Integer = (ERROR_DIO_RUNTIME_BASE - 4)
    Public Const ERROR_DMA_NOT_COMPLETE As Integer = (ERROR_DIO_RUNTIME_BASE - 5)
    Public Const ERROR_DMA_NOT_STARTED As Integer = (ERROR_DIO_RUNTIME_BASE - 6)
    Public Const ERROR_DMA_NOT_PAUSED As Integer = (ERROR_DIO_RUNTIME_BASE - 7)
    Public Const ERROR_DMA_IS_PAUSED As Integer = (ERROR_DIO_RUNTIME_BASE - 8)
    Public Const ERROR_DMA_IN_PROGRESS As Integer = (ERROR_DIO_RUNTIME_BASE - 9)
    Public Const ERROR_INVALID_SAMPLE_RATE As Integer = (ERROR_DIO_RUNTIME_BASE - 10)
    Public Const ERROR_SAMPLE_COUNT_TOO_LARGE As Integer = (ERROR_DIO_RUNTIME_BASE - 11)
    Public Const ERROR_SYNCH_OP_WITH_DOUBLE_BUFFER_MODE As Integer = (ERROR_DIO_RUNTIME_BASE - 12)
    Public Const ERROR_SYNCH_OP_WITH_ASYNC_CHECK As Integer = (ERROR_DIO_RUNTIME_BASE - 13)
    Public Const ERROR_UNSUPPORTED_SETTING As Integer = (ERROR_DIO_RUNTIME_BASE - 14)
    Public Const ERROR_PATTERN_OUT_WITH_DOUBLE_BUFFER_MODE As Integer = (ERROR_DIO_RUNTIME_BASE - 15)
    Public Const ERROR_PATTERN_OUT_IN_PROGRESS As Integer = (ERROR_DIO_RUNTIME_BASE - 16)

    '	Basic functions for card management
    '	Scan for D64H cards and return total number cards scanned
    '	Syntax C function: 
    '			short d64h_scan(short * pCardNum, byte * pAvailCards)

    Declare Function d64h_scan Lib "D64HDLL.dll" (ByRef pCardNum As Short, Optional ByRef pAvailCards As Byte = 0) As Short
    '	Gets the CardID of card indexed by ScannedIndex
    '	Syntax C function:
    '	short d64h_cardinfo_get(unsigned short ScannedIndex, byte * pCardID)

    Declare Function d64h_cardinfo_get Lib "D64HDLL.dll" (ByVal ScannedIndex As UShort, ByRef pCardID As Byte) As Short
    '	Opens a device 
    '	Syntax C function:
    '	short d64h_open(BYTE bCardID)

    Declare Function d64h_open Lib "D64HDLL.dll" (ByVal bCardID As Byte) As Short
    '	Closes a device
    '	Syntax C function:
    '	short d64h_close(BYTE bCardID)

    Declare Function d64h_close Lib "D64HDLL.dll" (ByVal bCardID As Byte) As Short
    '	Enable a certain event and event type for call back function
    '	Syntax C function
    '	short d64h_di_event_callback(BYTE bCardID, unsigned short wEventEnable, unsigned short wEventType, (*CallbackAddr)(void))

    Declare Function d64h_di_event_callback Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByVal wEventEnable As UShort, ByVal wEventType As UShort, ByVal callbackAddr As CallbackDelegate) As Short

    '	Basic functions for digital input
    '	Configure digital input including trigger source, trigger enable, trigger
    '	polarity, ireq polarity and io_filter
    '	Syntax C function
    '	short d64h_di_config(BYTE bCardID, unsigned short wTrigSource, unsigned short wExtTrigEnable,unsigned short wTrigPolarity, unsigned short wI_REQ_Polarity)

    Declare Function d64h_di_config Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByVal wTrigSource As UShort, ByVal wExtTrigEnable As UShort, ByVal wTrigPolarity As UShort, ByVal wI_REQ_Polarity As UShort) As Short
    '	Returns buffer sizer and buffer address (if all pointers are passed in)
    '	Syntax C function
    '	short d64h_di_buffer_get(BYTE bCardID, unsigned int * pMemSize, unsigned int * pLowBufAddr, unsigned int * pHighBufAddr)

    Declare Function d64h_di_buffer_get Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pMemSize As UInteger, Optional ByRef pLowBufAddr As UInteger = 0, Optional ByRef pHighBufAddr As UInteger = 0) As Short
    '	Reads back the available memory size for async DI
    '	Syntax C function:
    '	short d64h_di_available_memory(BYTE bCardID, unsigned int * pMemSize)

    Declare Function d64h_di_available_memory Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pMemSize As UInteger) As Short
    '	Clears internal data buffers, settings and states for Async DI
    '	Syntax C function:
    '	short d64h_di_async_clear(BYTE bCardID, unsigned int * pAccessCount)

    Declare Function d64h_di_async_clear Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pAccessCount As UInteger) As Short
    '	Checks Async DI operation is stopped or still in progress
    '	Syntax C function:
    '	short d64h_di_async_check(byte bCardID, byte * pStopped, unsigned int * pAccessCount)

    Declare Function d64h_di_async_check Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pStopped As Byte, ByRef pAccessCount As UInteger) As Short
    '	Sets internal data buffer mode for Async DI
    '	Syntax C function:
    '	short d64h_di_async_dblbuf_mode(byte bCardID, unsigned short wDblBufEnable)

    Declare Function d64h_di_async_dblbuf_mode Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByVal wDblBufEnable As UShort) As Short
    '	Checks whether Async DI double buffer transfer is ready
    '	Syntax C function:
    '	short d64h_di_async_dblbuf_halfready(byte bCardID, byte * pHalfReady, short * pBufIndex)

    Declare Function d64h_di_async_dblbuf_halfready Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pHalfReady As Byte, Optional ByRef pBufIndex As Short = 0) As Short
    '	Transfer device DI buffer data to the user's data buffer when double buffer mode is enabled
    '	Syntax C function:
    '	short d64h_di_async_dblbuf_transfer(byte bCardID, unsigned int * pBuffer)

    Declare Function d64h_di_async_dblbuf_transfer Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pBuffer As UInteger) As Short
    '	Reads the value of the 64 input signals
    '	Syntax C function:
    '	short d64h_di_readport(byte bCardID, unsigned int * pValue)

    Declare Function d64h_di_readport Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pValue As UInteger) As Short
    '	Reads the input status of a single line
    '	Syntax C function:
    '	short d64h_di_readline(byte bCardID, unsigned short wLine, unsigned short * pValue)

    Declare Function d64h_di_readline Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByVal wLine As UShort, ByRef pValue As UShort) As Short

    '	Basic functions for digital output
    '	Configure digital output including trigger soruce, output request 
    '	enable, and output trigger level
    '	Syntax C function
    '	short d64h_do_config(BYTE bCardID, unsigned short wTrigSource, unsigned short wO_REQ_Enable, unsigned short wOutTrigHigh)

    Declare Function d64h_do_config Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByVal wTrigSource As UShort, ByVal wO_REQ_Enable As UShort, ByVal wOutTrigHigh As UShort) As Short
    '	Returns buffer sizer and buffer address (if all pointers are passed in)
    '	Syntax C function
    '	short d64h_do_buffer_get(BYTE bCardID, unsigned int * pMemSize, unsigned int * pLowBufAddr, unsigned int * pHighBufAddr)

    Declare Function d64h_do_buffer_get Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pMemSize As UInteger, Optional ByRef pLowBufAddr As UInteger = 0, Optional ByRef pHighBufAddr As UInteger = 0) As Short
    '	Reads back the available memory size for async DO
    '	Syntax C function:
    '	short d64h_do_available_memory(BYTE bCardID, unsigned int * pMemSize)

    Declare Function d64h_do_available_memory Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pMemSize As UInteger) As Short
    '	Clears internal data buffers, settings and states for Async DO
    '	Syntax C function:
    '	short d64h_do_async_clear(BYTE bCardID, unsigned int * pAccessCount)

    Declare Function d64h_do_async_clear Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pAccessCount As UInteger) As Short
    '	Checks Async DO operation is stopped or still in progress
    '	Syntax C function:
    '	short d64h_do_async_check(byte bCardID, byte * pStopped, unsigned int * pAccessCount)

    Declare Function d64h_do_async_check Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pStopped As Byte, ByRef pAccessCount As UInteger) As Short
    '	Sets internal data buffer mode for Async DO
    '	Syntax C function:
    '	short d64h_do_async_dblbuf_mode(byte bCardID, unsigned short wDblBufEnable)

    Declare Function d64h_do_async_dblbuf_mode Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByVal wDblBufEnable As UShort) As Short
    '	Checks whether Async DO double buffer transfer is ready
    '	Syntax C function:
    '	short d64h_do_async_dblbuf_halfready(byte bCardID, byte * pHalfReady, short * pBufIndex)

    Declare Function d64h_do_async_dblbuf_halfready Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pHalfReady As Byte, Optional ByRef pBufIndex As Short = 0) As Short
    '	Transfer the user's data buffer to the device DO buffer when double buffer mode is enabled
    '	Syntax C function:
    '	short d64h_do_async_dblbuf_transfer(byte bCardID, unsigned int * pBuffer)

    Declare Function d64h_do_async_dblbuf_transfer Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pBuffer As UInteger) As Short
    '	Reads the digital output value back from the output port
    '	Syntax C function:
    '	short d64h_do_readport(byte bCardID, unsigned int * pValue)

    Declare Function d64h_do_readport Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pValue As UInteger) As Short
    '	Reads a single line value back
    '	Syntax C function:
    '	short d64h_do_readline(byte bCardID, unsigned short wLine, unsigned short * pValue)

    Declare Function d64h_do_readline Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByVal wLine As UShort, ByRef pValue As UShort) As Short
    '	Writes a DO value to the 64 output port
    '	Syntax C function:
    '	short d64h_do_writeport(byte bCardID, unsigned int dwValue)

    Declare Function d64h_do_writeport Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByVal dwValue As UInteger) As Short
    '	Writes a DO value to a single line
    '	Syntax C function:
    '	short d64h_do_writeline(byte bCardID, unsigned short wLine, unsigned short wValue)

    Declare Function d64h_do_writeline Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByVal wLine As UShort, ByVal wValue As UShort) As Short

    '	Complex functions for continuous transfers
    '	Start continuous digital input into a buffer
    Declare Function d64h_continue_readport Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pBuffer As UInteger, ByVal dwSampleCount As UInteger, ByRef pSampleRate As Double, ByVal wSyncMode As UShort) As Short
    '	Return status information for digital input
    '	Syntax C function:
    '	short d64h_conti_di_status(byte bCardID, unsigned short * pStatus)

    Declare Function d64h_conti_di_status Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pStatus As UShort) As Short
    '	Start continuous digital output from a buffer
    Declare Function d64h_continue_writeport Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pBuffer As UInteger, ByVal dwSampleCount As UInteger, ByVal wIterations As UShort, ByRef pSampleRate As Double, ByVal wSyncMode As UShort) As Short


    '	Writes a pattern in a buffer to the output port continuously
    Declare Function d64h_continue_pattern_write Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pBuffer As UInteger, ByVal dwSampleCount As UInteger, ByRef pSampleRate As Double) As Short

    '	Return status information for digital output
    Declare Function d64h_conti_do_status Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pStatus As UShort) As Short

    ' Writes value to the external output trigger command register
    ' Syntax C function:
    ' 	short d64h_do_ext_trigline_write(byte bCardID, unsigned short wValue)

    Declare Function d64h_do_ext_trigline_write Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByVal wValue As UShort) As Short

    ' Set digital filter for digital input data
    ' Syntax C function:
    ' 	short d64h_DI_filter_set(byte bCardID, unsigned short wDIFilter)

    Declare Function d64h_DI_filter_set Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByVal wDIFilter As UShort) As Short

    ' ===========================================================================
    ' Set digital filter for the input of the IREQ (interrupt request line)
    ' Syntax C function:
    ' 	short d64h_IREQ_filter_set(byte bCardID, unsigned short wIREQFilter)

    Declare Function d64h_IREQ_filter_set Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByVal wIREQFilter As UShort) As Short

    ' ===========================================================================
    ' Set digital filter for the input of the OACK (output ready line)
    ' Syntax C function:
    ' 	short d64h_OACK_filter_set(byte bCardID, unsigned short wOACKFilter)

    Declare Function d64h_OACK_filter_set Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByVal wOACKFilter As UShort) As Short

    ' ===========================================================================
    ' Set digital filter for the input of the ITRG (input trigger line)
    ' Syntax C function:
    ' 	short d64h_ITRG_filter_set(byte bCardID, unsigned short wITRGFilter)

    Declare Function d64h_ITRG_filter_set Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByVal wITRGFilter As UShort) As Short

    ' ===========================================================================
    ' Set the width of the output ready request line
    ' Syntax C function:
    '	short d64h_OREQ_width_set(byte bCardID, unsigned short wOREQWidth)

    Declare Function d64h_OREQ_width_set Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByVal wOREQWidth As UShort) As Short

    '	Continuous digital input
    '	Syntax C function:
    '	short d64h_conti_readport(byte bCardID, unsigned int * pBuffer, unsigned int dwSampleCount, double fSampleRate, unsigned short wSyncMode)

    Declare Function d64h_conti_readport Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pBuffer As UInteger, ByVal dwSampleCount As UInteger, ByVal fSampleRate As Double, ByVal wSyncMode As UShort) As Short
    '	Continuous digital output
    '	Syntax C function:
    '	short d64h_conti_writeport(byte bCardID, unsigned int * pBuffer, unsigned int dwSampleCount, unsigned short wIterations, double fSampleRate, unsigned short wSyncMode)

    Declare Function d64h_conti_writeport Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pBuffer As UInteger, ByVal dwSampleCount As UInteger, ByVal wIterations As UShort, ByVal fSampleRate As Double, ByVal wSyncMode As UShort) As Short
    '	Continuous pattern DO
    '	Syntax C function:
    '	short d64h_conti_pattern_write(byte bCardID, unsigned int * pBuffer, unsigned int dwSampleCount, double fSampleRate)

    Declare Function d64h_conti_pattern_write Lib "D64HDLL.dll" (ByVal bCardID As Byte, ByRef pBuffer As UInteger, ByVal dwSampleCount As UInteger, ByVal fSampleRate As Double) As Short
End Module
