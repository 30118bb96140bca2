#pragma warning disable 1591

namespace AxSB100PCLib
{
    using System;
    using System.ComponentModel;
    using System.Windows.Forms;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    /// <summary>
    /// DesignTimeVisible(true) lets a visual designer show the control. DefaultEvent makes
    /// OnReceiveEvent the event the designer wires up by default. ClsidAttribute carries the same
    /// CLSID that the constructor passes to AxHost, so the two must be changed together.
    /// </summary>
    [DesignTimeVisible(true)]
    [DefaultEvent("OnReceiveEvent")]
    [AxHost.ClsidAttribute("{87733ee1-d095-442b-a200-6de90c5c8318}")]
    public class AxSB100PC : AxHost
    {        
        /// <summary>
        /// Typed interface onto the live control. It is null until AttachInterfaces succeeds. Every
        /// property accessor and method below tests it first, so this field is the only gate
        /// between a call and the COM object.
        /// </summary>
        private SB100PCLib._DSB100PC ocx;
        /// <summary>
        /// Sink handed to the control's connection point in CreateSink. It is built with this host
        /// as its constructor argument, which ties incoming events back to this instance.
        /// </summary>
        private AxSB100PCEventMulticaster eventMulticaster;
        /// <summary>
        /// Connection created in CreateSink and kept so that DetachSink can disconnect the same
        /// advise. If creation throws, the field keeps its previous value, which is null on first
        /// use.
        /// </summary>
        private ConnectionPointCookie cookie;
        /// <summary>
        /// Backing delegate for OnReceiveEvent. The custom add and remove accessors combine
        /// handlers into it, and RaiseOnOnReceiveEvent invokes it. A null value means nobody is
        /// subscribed.
        /// </summary>
        private _DSB100PCEvents_OnReceiveEventEventHandler _DSB100PCEvents_OnReceiveEventEvent;
        
        #region 초기화 및 종료
        /// <summary>
        /// The CLSID string goes to AxHost, which uses it to create the COM instance. The braces in
        /// the attribute form are absent here because the base constructor takes the bare GUID
        /// text.
        /// </summary>
        public AxSB100PC()
            : 
                base("87733ee1-d095-442b-a200-6de90c5c8318")
        {
            // Registers AboutBox with AxHost, so that the host's about-box request goes through
            // this wrapper to the control. If that request arrives before ocx is set, AboutBox
            // throws InvalidActiveXStateException like every other member.
            SetAboutBoxDelegate(new AboutBoxDelegate(AboutBox));
        }
        #endregion
        
        #region 속성
        /// <summary>
        /// CommPort 속성
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(1)]
        public virtual int CommPort
        {
            // DesignerSerializationVisibility.Hidden keeps the designer from writing CommPort into
            // form code, so it has to be set from code at run time. DispId(1) is the dispatch id
            // the property has on the control. Reading it before ocx is assigned throws with
            // PropertyGet as the invoke kind.
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("CommPort", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CommPort;
            }
            // Writes value straight to the control without any range check. Whatever validation
            // applies to the port number is done by the control, and a null ocx throws with
            // PropertySet so the message tells a failed write from a failed read.
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("CommPort", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CommPort = value;
            }
        }
        
        /// <summary>
        /// ReadMark 속성
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(2)]
        public virtual bool ReadMark
        {
            // Same null guard as CommPort, with DispId(2). The getter returns the control's bool
            // unchanged and keeps no cached copy, so each read makes a fresh COM call.
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ReadMark", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ReadMark;
            }
            // Forwards the new flag to the control immediately. Because nothing is cached here,
            // reading ReadMark afterwards reports whatever the control holds, which may differ
            // from the value written if the control rejects or alters it.
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ReadMark", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ReadMark = value;
            }
        }
        
        /// <summary>
        /// Baudrate 속성
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(3)]
        public virtual int Baudrate
        {
            // DispId(3) getter for Baudrate. The int comes back from the control with no mapping,
            // so its meaning is whatever the control uses.
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Baudrate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Baudrate;
            }
            // The int is written through unchanged, and no relation to CommPort is enforced here.
            // Any order the control needs between setting the port and the rate is left to the
            // caller.
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Baudrate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Baudrate = value;
            }
        }
        #endregion
        
        #region 사건
        /// <summary>
        /// Forms code subscribes here rather than to the COM object. Events come in through the
        /// connection made in CreateSink and are delivered by RaiseOnOnReceiveEvent to the delegate
        /// stored in the backing field.
        /// </summary>
        public event _DSB100PCEvents_OnReceiveEventEventHandler OnReceiveEvent
        {
            // Synchronized makes the add accessor lock on this instance, so two threads
            // subscribing at once cannot lose a handler while the delegate is being recombined.
            [MethodImpl(MethodImplOptions.Synchronized)]
            add
            {
                this._DSB100PCEvents_OnReceiveEventEvent += value;
            }
            // Remove takes the same lock as add. Removing a handler that was never added leaves
            // the delegate unchanged. Removing the last one sets the field to null, which
            // RaiseOnOnReceiveEvent checks before invoking.
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove
            {
                this._DSB100PCEvents_OnReceiveEventEvent -= value;
            }
        }
        #endregion
        
        #region 메서드
        /// <summary>
        /// GetDeviceStatus_EXT 메서드
        /// </summary>
        public virtual bool GetDeviceStatus_EXT(int dwStatus, ref int pData)
        {
            // dwStatus goes in by value and pData by reference, so the control can write its
            // answer into the caller's variable. The bool is the control's own result and comes
            // back as is; a false return raises no exception here.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDeviceStatus_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetDeviceStatus_EXT(dwStatus, ref pData);
            return retVal;
        }
        
        /// <summary>
        /// GetDeviceInfo_EXT 메서드
        /// </summary>
        public virtual bool GetDeviceInfo_EXT(int dwInfo, ref int pData)
        {
            // Same shape as GetDeviceStatus_EXT. Because ref passes both ways, the initial value
            // of pData also reaches the control, and the caller must assign it before the call as
            // C# requires.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDeviceInfo_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetDeviceInfo_EXT(dwInfo, ref pData);
            return retVal;
        }
        
        /// <summary>
        /// SetDeviceInfo_EXT 메서드
        /// </summary>
        public virtual bool SetDeviceInfo_EXT(int dwInfo, ref int pData)
        {
            // Although this is a setter, pData is passed by reference, so the caller's variable is
            // exposed to the control and may come back changed after the call.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetDeviceInfo_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetDeviceInfo_EXT(dwInfo, ref pData);
            return retVal;
        }
        
        /// <summary>
        /// EnableDevice_EXT 메서드
        /// </summary>
        public virtual bool EnableDevice_EXT(int bEnable)
        {
            // bEnable is an int rather than a bool. The wrapper does no conversion, so the caller
            // passes exactly the integer the control expects.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("EnableDevice_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.EnableDevice_EXT(bEnable);
            return retVal;
        }
        
        /// <summary>
        /// PowerControl_EXT 메서드
        /// </summary>
        public virtual bool PowerControl_EXT(int dwPowerAction)
        {
            // A single int is forwarded and the control's bool is returned. The wrapper attaches
            // no meaning to dwPowerAction.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PowerControl_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.PowerControl_EXT(dwPowerAction);
            return retVal;
        }
        
        /// <summary>
        /// EmptyData_EXT 메서드
        /// </summary>
        public virtual bool EmptyData_EXT(int dwDataKind)
        {
            // Forwards dwDataKind unchanged. The wrapper keeps no record of what was emptied, so
            // any later reads reflect only the control's state.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("EmptyData_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.EmptyData_EXT(dwDataKind);
            return retVal;
        }
        
        /// <summary>
        /// UpgradeFirmware_EXT 메서드
        /// </summary>
        public virtual bool UpgradeFirmware_EXT(ref int pData, int nSize)
        {
            // pData by reference and nSize by value reach the control as a pair. The wrapper does
            // not check nSize against anything, so keeping the two consistent is up to the caller.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("UpgradeFirmware_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.UpgradeFirmware_EXT(ref pData, nSize);
            return retVal;
        }
        
        /// <summary>
        /// GetLastError_EXT 메서드
        /// </summary>
        public virtual int GetLastError_EXT()
        {
            // Returns the control's int directly. GetLastError, further down, returns a bool
            // instead and writes the code into a ref parameter; the two are separate calls into
            // the control.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetLastError_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetLastError_EXT();
            return retVal;
        }
        
        /// <summary>
        /// GetAllUserID_EXT 메서드
        /// </summary>
        public virtual int GetAllUserID_EXT(ref int pAllIDInfo)
        {
            // Returns an int rather than a bool, and pAllIDInfo is passed by reference. The
            // meaning of the returned number is set by the control and is passed on unchanged.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetAllUserID_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetAllUserID_EXT(ref pAllIDInfo);
            return retVal;
        }
        
        /// <summary>
        /// GetDataFile_EXT 메서드
        /// </summary>
        public virtual int GetDataFile_EXT(int dwfiletype, string pfilename, ref int pData, int nSize)
        {
            // The file name goes in as a plain string, with the buffer by reference and nSize by
            // value. The int result is returned exactly as the control gives it.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDataFile_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetDataFile_EXT(dwfiletype, pfilename, ref pData, nSize);
            return retVal;
        }
        
        /// <summary>
        /// SetDataFile_EXT 메서드
        /// </summary>
        public virtual bool SetDataFile_EXT(int dwfiletype, string pfilename, ref int pData, int nSize)
        {
            // Mirrors GetDataFile_EXT with the same four arguments, but returns a bool. pData is
            // still passed by reference, so the control can touch the caller's variable.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetDataFile_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetDataFile_EXT(dwfiletype, pfilename, ref pData, nSize);
            return retVal;
        }
        
        /// <summary>
        /// GetPhotoList_EXT 메서드
        /// </summary>
        public virtual int GetPhotoList_EXT(int dwStartPos, int dwCount, ref int pData)
        {
            // dwStartPos and dwCount are forwarded untouched. No paging state is kept here, so
            // each call must carry its own position.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetPhotoList_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetPhotoList_EXT(dwStartPos, dwCount, ref pData);
            return retVal;
        }
        
        /// <summary>
        /// StartEventCapture_EXT 메서드
        /// </summary>
        public virtual bool StartEventCapture_EXT(int srcIP)
        {
            // srcIP is passed as an int. The wrapper does not parse or format any address text.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("StartEventCapture_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.StartEventCapture_EXT(srcIP);
            return retVal;
        }
        
        /// <summary>
        /// StopEventCapture_EXT 메서드
        /// </summary>
        public virtual void StopEventCapture_EXT()
        {
            // Returns nothing. The only failure this wrapper can surface is an exception, either
            // from the null guard or from the COM call itself.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("StopEventCapture_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.StopEventCapture_EXT();
        }
        
        /// <summary>
        /// SearchSerialBaudrate_EXT 메서드
        /// </summary>
        public virtual int SearchSerialBaudrate_EXT(int dwPortNumber, int dwMachineNumber, int dwPassWord)
        {
            // The port, machine number and password go through by value. The int result comes back
            // from the control unchanged.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SearchSerialBaudrate_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.SearchSerialBaudrate_EXT(dwPortNumber, dwMachineNumber, dwPassWord);
            return retVal;
        }
        
        /// <summary>
        /// GetLockGroup 메서드
        /// </summary>
        public virtual bool GetLockGroup(int dwMachineNumber, ref int dwLockGroupInfo)
        {
            // dwLockGroupInfo is passed by reference, so the control reads from and writes into
            // the caller's variable.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetLockGroup", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetLockGroup(dwMachineNumber, ref dwLockGroupInfo);
            return retVal;
        }
        
        /// <summary>
        /// SetLockGroup 메서드
        /// </summary>
        public virtual bool SetLockGroup(int dwMachineNumber, ref int dwLockGroupInfo)
        {
            // Takes the same signature as GetLockGroup. Since dwLockGroupInfo is passed by
            // reference even here, the caller's variable may change after the call.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetLockGroup", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetLockGroup(dwMachineNumber, ref dwLockGroupInfo);
            return retVal;
        }
        
        /// <summary>
        /// GetDeviceLongInfo 메서드
        /// </summary>
        public virtual bool GetDeviceLongInfo(int dwMachineNumber, int dwInfo, ref int dwValue)
        {
            // dwInfo chooses the item on the control side, and dwValue receives the answer by
            // reference. The wrapper holds no table of valid dwInfo values.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDeviceLongInfo", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetDeviceLongInfo(dwMachineNumber, dwInfo, ref dwValue);
            return retVal;
        }
        
        /// <summary>
        /// SetDeviceLongInfo 메서드
        /// </summary>
        public virtual bool SetDeviceLongInfo(int dwMachineNumber, int dwInfo, ref int dwValue)
        {
            // The value is passed by reference even for a set, matching GetDeviceLongInfo. Range
            // checks, if any, belong to the control.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetDeviceLongInfo", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetDeviceLongInfo(dwMachineNumber, dwInfo, ref dwValue);
            return retVal;
        }
        
        /// <summary>
        /// ModifyDuressFP 메서드
        /// </summary>
        public virtual bool ModifyDuressFP(int dwMachineNumber, int dwEnrollNumber, int dwBackupNumber, int dwDuressSetting)
        {
            // All four ints are passed by value. dwDuressSetting is forwarded without
            // interpretation.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ModifyDuressFP", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.ModifyDuressFP(dwMachineNumber, dwEnrollNumber, dwBackupNumber, dwDuressSetting);
            return retVal;
        }
        
        /// <summary>
        /// AboutBox 메서드
        /// </summary>
        public virtual void AboutBox()
        {
            // Also reached through the delegate registered in the constructor. Either way, the
            // null guard applies first.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AboutBox", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.AboutBox();
        }
        
        /// <summary>
        /// GetDrAllGLogData 메서드
        /// </summary>
        public virtual bool GetDrAllGLogData(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwVerifyMode, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwEvent)
        {
            // One input and ten ref outputs. C# requires each output variable to be assigned
            // before the call, and each holds whatever the control wrote to it when the call
            // returns, so the caller should check the bool before using them.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDrAllGLogData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetDrAllGLogData(dwMachineNumber, ref dwTMachineNumber, ref dwEnrollNumber, ref dwEMachineNumber, ref dwVerifyMode, ref dwYear, ref dwMonth, ref dwDay, ref dwHour, ref dwMinute, ref dwEvent);
            return retVal;
        }
        
        /// <summary>
        /// SetComWait 메서드
        /// </summary>
        public virtual bool SetComWait(int dwWait)
        {
            // dwWait goes to the control unchanged. No unit is assumed or converted here.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetComWait", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetComWait(dwWait);
            return retVal;
        }
        
        /// <summary>
        /// SetTcpWait 메서드
        /// </summary>
        public virtual bool SetTcpWait(int dwWait)
        {
            // Counterpart of SetComWait. The two waits are independent calls, and no shared value
            // is kept in this class.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetTcpWait", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetTcpWait(dwWait);
            return retVal;
        }
        
        /// <summary>
        /// ClockFormatSet 메서드
        /// </summary>
        public virtual bool ClockFormatSet(int dwMachineNumber, int dwFormatCode)
        {
            // dwFormatCode is forwarded as a raw int. The wrapper has no list of valid codes.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ClockFormatSet", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.ClockFormatSet(dwMachineNumber, dwFormatCode);
            return retVal;
        }
        
        /// <summary>
        /// SetUserFuncMsg 메서드
        /// </summary>
        public virtual bool SetUserFuncMsg(int dwMachineNumber, int dwEnrollNumber, int dwMsgNumber, ref Object lpszMsg)
        {
            // lpszMsg is a ref Object, which marshals as a VARIANT by reference. The caller's
            // variable must be typed object, and the control may replace what it refers to.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetUserFuncMsg", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetUserFuncMsg(dwMachineNumber, dwEnrollNumber, dwMsgNumber, ref lpszMsg);
            return retVal;
        }
        
        /// <summary>
        /// SetFuncMsg 메서드
        /// </summary>
        public virtual bool SetFuncMsg(int dwMachineNumber, int dwFuncKey, int dwFuncKeyEmployee, int dwDataWidth, int dwDecimalWidth, ref Object lpszMsg)
        {
            // Passes the four numeric settings by value and the message as a ref Object VARIANT.
            // The order dwDataWidth then dwDecimalWidth must match the control's order.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetFuncMsg", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetFuncMsg(dwMachineNumber, dwFuncKey, dwFuncKeyEmployee, dwDataWidth, dwDecimalWidth, ref lpszMsg);
            return retVal;
        }
        
        /// <summary>
        /// SetDaylightSavings 메서드
        /// </summary>
        public virtual bool SetDaylightSavings(int dwMachineNumber, int dwStartMonth, int dwStartDay, int dwStartYear, int dwAmount, int dwEndMonth, int dwEndDay, int dwEndYear)
        {
            // The start fields come as month, day, year, and the end fields use the same order,
            // unlike SetValidPeriod, which takes year first. All parameters are plain ints, so
            // swapped arguments still compile and reach the control unnoticed.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetDaylightSavings", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetDaylightSavings(dwMachineNumber, dwStartMonth, dwStartDay, dwStartYear, dwAmount, dwEndMonth, dwEndDay, dwEndYear);
            return retVal;
        }
        
        /// <summary>
        /// ReadGeneralLogDataFunc 메서드
        /// </summary>
        public virtual bool ReadGeneralLogDataFunc(int dwMachineNumber)
        {
            // Takes only the machine number. The wrapper keeps no state between this and
            // GetGeneralLogDataFunc, so any dependency between the two lives inside the control.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ReadGeneralLogDataFunc", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.ReadGeneralLogDataFunc(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// GetGeneralLogDataFunc 메서드
        /// </summary>
        public virtual bool GetGeneralLogDataFunc(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwVerifyMode, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwFuncKey, ref int dwResult, ref int dwInputData, ref int dwDecimal)
        {
            // Thirteen ref outputs follow the machine number: the same date fields as
            // GetGeneralLogData, minus seconds, plus dwFuncKey, dwResult, dwInputData and
            // dwDecimal. Each one is written only by the control.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetGeneralLogDataFunc", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetGeneralLogDataFunc(dwMachineNumber, ref dwTMachineNumber, ref dwEnrollNumber, ref dwEMachineNumber, ref dwVerifyMode, ref dwYear, ref dwMonth, ref dwDay, ref dwHour, ref dwMinute, ref dwFuncKey, ref dwResult, ref dwInputData, ref dwDecimal);
            return retVal;
        }
        
        /// <summary>
        /// ReadAllGLogDataFunc 메서드
        /// </summary>
        public virtual bool ReadAllGLogDataFunc(int dwMachineNumber)
        {
            // Same shape as ReadGeneralLogDataFunc. The wrapper does not track which of the two
            // was called last.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ReadAllGLogDataFunc", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.ReadAllGLogDataFunc(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// GetAllGLogDataFunc 메서드
        /// </summary>
        public virtual bool GetAllGLogDataFunc(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwVerifyMode, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwFuncKey, ref int dwResult, ref int dwInputData, ref int dwDecimal)
        {
            // Identical parameter list to GetGeneralLogDataFunc. The two are still distinct
            // control methods, and this class does not alias one to the other.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetAllGLogDataFunc", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetAllGLogDataFunc(dwMachineNumber, ref dwTMachineNumber, ref dwEnrollNumber, ref dwEMachineNumber, ref dwVerifyMode, ref dwYear, ref dwMonth, ref dwDay, ref dwHour, ref dwMinute, ref dwFuncKey, ref dwResult, ref dwInputData, ref dwDecimal);
            return retVal;
        }
        
        /// <summary>
        /// EnableFuncKey 메서드
        /// </summary>
        public virtual bool EnableFuncKey(int dwMachineNumber, int dwFuncFlag)
        {
            // dwFuncFlag is forwarded as an int. The wrapper attaches no flag meanings to it.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("EnableFuncKey", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.EnableFuncKey(dwMachineNumber, dwFuncFlag);
            return retVal;
        }
        
        /// <summary>
        /// SetDeviceTimeEx 메서드
        /// </summary>
        public virtual bool SetDeviceTimeEx(int dwMachineNumber, int dwYear, int dwMonth, int dwDay, int dwHour, int dwMinute, int dwSecond)
        {
            // Takes explicit year, month, day, hour, minute and second. SetDeviceTime further down
            // takes only the machine number, so the two differ in where the time comes from.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetDeviceTimeEx", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetDeviceTimeEx(dwMachineNumber, dwYear, dwMonth, dwDay, dwHour, dwMinute, dwSecond);
            return retVal;
        }
        
        /// <summary>
        /// GetBellTime20 메서드
        /// </summary>
        public virtual bool GetBellTime20(int dwMachineNumber, ref int dwValue, ref int dwBellInfo)
        {
            // Both dwValue and dwBellInfo are passed by reference, so the control can return
            // values in both of them.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetBellTime20", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetBellTime20(dwMachineNumber, ref dwValue, ref dwBellInfo);
            return retVal;
        }
        
        /// <summary>
        /// SetBellTime20 메서드
        /// </summary>
        public virtual bool SetBellTime20(int dwMachineNumber, int dwValue, ref int dwBellInfo)
        {
            // Unlike GetBellTime20, dwValue goes in by value here, while dwBellInfo stays by
            // reference.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetBellTime20", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetBellTime20(dwMachineNumber, dwValue, ref dwBellInfo);
            return retVal;
        }
        
        /// <summary>
        /// DWDatetimeDecode 메서드
        /// </summary>
        public virtual bool DWDatetimeDecode(int dwDatetime, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwSecond)
        {
            // Even this conversion is done by the control rather than computed locally, so
            // decoding needs a created control, and a null ocx throws. The six parts come back
            // through ref parameters.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DWDatetimeDecode", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.DWDatetimeDecode(dwDatetime, ref dwYear, ref dwMonth, ref dwDay, ref dwHour, ref dwMinute, ref dwSecond);
            return retVal;
        }
        
        /// <summary>
        /// DWDatetimeEncode 메서드
        /// </summary>
        public virtual bool DWDatetimeEncode(int dwYear, int dwMonth, int dwDay, int dwHour, int dwMinute, int dwSecond, ref int dwDatetime)
        {
            // The inverse of DWDatetimeDecode. The packed value is written to dwDatetime by
            // reference, and the bool reports whether the control accepted the parts.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DWDatetimeEncode", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.DWDatetimeEncode(dwYear, dwMonth, dwDay, dwHour, dwMinute, dwSecond, ref dwDatetime);
            return retVal;
        }
        
        /// <summary>
        /// ReadAllUserRestDataEmbed 메서드
        /// </summary>
        public virtual bool ReadAllUserRestDataEmbed(int dwMachineNumber)
        {
            // Takes only the machine number. Nothing is cached here for the matching Get call.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ReadAllUserRestDataEmbed", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.ReadAllUserRestDataEmbed(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// GetAllUserRestDataEmbed 메서드
        /// </summary>
        public virtual bool GetAllUserRestDataEmbed(int dwMachineNumber, ref int dwEnrollNumber, ref int dwWorkDay, ref int dwHolidayDays, ref int dwType)
        {
            // Four ref outputs: enroll number, work day, holiday days and type. Each holds what
            // the control wrote to it.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetAllUserRestDataEmbed", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetAllUserRestDataEmbed(dwMachineNumber, ref dwEnrollNumber, ref dwWorkDay, ref dwHolidayDays, ref dwType);
            return retVal;
        }
        
        /// <summary>
        /// ReadAllUserMonthDataEmbed 메서드
        /// </summary>
        public virtual bool ReadAllUserMonthDataEmbed(int dwMachineNumber)
        {
            // Another single-argument call. As with the other Read methods, the wrapper keeps no
            // cursor of its own.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ReadAllUserMonthDataEmbed", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.ReadAllUserMonthDataEmbed(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// GetAllUserMonthDataEmbed 메서드
        /// </summary>
        public virtual bool GetAllUserMonthDataEmbed(int dwMachineNumber, ref int dwEnrollNumber, ref int dwWorkDay, ref int dwLateCount, ref int dwLastCount, ref int dwWorkCount, ref int dwDoWorkCount, ref int dwRestCount, ref int dwHolidayCount, ref int dwWorkCountMust, ref int dwWorkCountAbsence, ref int dwHolidayDays0, ref int dwHolidayDays1, ref int dwHolidayDays2, ref int dwHolidayDays3, ref int dwHolidayDays4, ref int dwHolidayDays5, ref int dwHolidayDays6, ref int dwHolidayDays7)
        {
            // Eighteen ref outputs, ending with eight holiday-day counters numbered 0 through 7.
            // Every variable must be assigned before the call, even though only the control fills
            // it.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetAllUserMonthDataEmbed", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetAllUserMonthDataEmbed(dwMachineNumber, ref dwEnrollNumber, ref dwWorkDay, ref dwLateCount, ref dwLastCount, ref dwWorkCount, ref dwDoWorkCount, ref dwRestCount, ref dwHolidayCount, ref dwWorkCountMust, ref dwWorkCountAbsence, ref dwHolidayDays0, ref dwHolidayDays1, ref dwHolidayDays2, ref dwHolidayDays3, ref dwHolidayDays4, ref dwHolidayDays5, ref dwHolidayDays6, ref dwHolidayDays7);
            return retVal;
        }
        
        /// <summary>
        /// GetPersonVerify 메서드
        /// </summary>
        public virtual bool GetPersonVerify(int dwMachineNumber, int dwEnrollNumber, ref int verifyMode)
        {
            // verifyMode receives its value by reference for the given enroll number.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetPersonVerify", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetPersonVerify(dwMachineNumber, dwEnrollNumber, ref verifyMode);
            return retVal;
        }
        
        /// <summary>
        /// SetPersonVerify 메서드
        /// </summary>
        public virtual bool SetPersonVerify(int dwMachineNumber, int dwEnrollNumber, int verifyMode)
        {
            // Counterpart of GetPersonVerify with verifyMode by value. No check is made that the
            // two agree afterwards.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetPersonVerify", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetPersonVerify(dwMachineNumber, dwEnrollNumber, verifyMode);
            return retVal;
        }
        
        /// <summary>
        /// SetUserBirthday 메서드
        /// </summary>
        public virtual bool SetUserBirthday(int dwMachineNumber, int dwDIN, int dwYear, int dwMonth, int dwDay, int dwFlag)
        {
            // dwDIN and the date parts go through by value. dwFlag is passed on without
            // interpretation.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetUserBirthday", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetUserBirthday(dwMachineNumber, dwDIN, dwYear, dwMonth, dwDay, dwFlag);
            return retVal;
        }
        
        /// <summary>
        /// Open_EXT 메서드
        /// </summary>
        public virtual bool Open_EXT(int dwMachineNumber, int dwCommMode, int dwPassWord, int lParam1, int lParam2)
        {
            // lParam1 and lParam2 are plain ints forwarded unchanged. The meaning of dwCommMode
            // decides how the control reads them, not this wrapper.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Open_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.Open_EXT(dwMachineNumber, dwCommMode, dwPassWord, lParam1, lParam2);
            return retVal;
        }
        
        /// <summary>
        /// Close_EXT 메서드
        /// </summary>
        public virtual void Close_EXT()
        {
            // Returns nothing. Calling it when ocx is null still throws, so it cannot be used to
            // close after a failed attach.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Close_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Close_EXT();
        }
        
        /// <summary>
        /// ReadAllUserID_EXT 메서드
        /// </summary>
        public virtual int ReadAllUserID_EXT()
        {
            // Returns the control's int directly, with no arguments. It differs from
            // ReadAllUserID, which takes a machine number and returns a bool.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ReadAllUserID_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.ReadAllUserID_EXT();
            return retVal;
        }
        
        /// <summary>
        /// GetUserInfo_EXT 메서드
        /// </summary>
        public virtual bool GetUserInfo_EXT(int dwUserID, int dwInfo, ref int pData)
        {
            // dwUserID and dwInfo go in by value, and pData by reference receives the result.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetUserInfo_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetUserInfo_EXT(dwUserID, dwInfo, ref pData);
            return retVal;
        }
        
        /// <summary>
        /// SetUserInfo_EXT 메서드
        /// </summary>
        public virtual bool SetUserInfo_EXT(int dwUserID, int dwInfo, ref int pData)
        {
            // The same arguments as GetUserInfo_EXT. pData is passed by reference in both
            // directions.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetUserInfo_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetUserInfo_EXT(dwUserID, dwInfo, ref pData);
            return retVal;
        }
        
        /// <summary>
        /// GetLogCount_EXT 메서드
        /// </summary>
        public virtual bool GetLogCount_EXT(int dwLogType, ref int dwCount, ref int dwReadPos)
        {
            // Two outputs come back by reference, dwCount and dwReadPos, for the chosen dwLogType.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetLogCount_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetLogCount_EXT(dwLogType, ref dwCount, ref dwReadPos);
            return retVal;
        }
        
        /// <summary>
        /// GetSuperLog_EXT 메서드
        /// </summary>
        public virtual int GetSuperLog_EXT(int dwStartPos, int dwCount, int dwMarkReadPos, ref int pData)
        {
            // Start, count and mark position go in by value, with pData by reference. The int
            // return is passed on unchanged.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetSuperLog_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetSuperLog_EXT(dwStartPos, dwCount, dwMarkReadPos, ref pData);
            return retVal;
        }
        
        /// <summary>
        /// GetGeneralLog_EXT 메서드
        /// </summary>
        public virtual int GetGeneralLog_EXT(int dwStartPos, int dwCount, int dwMarkReadPos, ref int pData)
        {
            // Same parameter layout as GetSuperLog_EXT. The two calls share no state in this
            // class.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetGeneralLog_EXT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetGeneralLog_EXT(dwStartPos, dwCount, dwMarkReadPos, ref pData);
            return retVal;
        }
        
        /// <summary>
        /// GetPeriod 메서드
        /// </summary>
        public virtual bool GetPeriod(int dwMachineNumber, ref int dwPeriodInfo)
        {
            // dwPeriodInfo is passed by reference, so the control can write its result into the
            // caller's variable.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetPeriod", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetPeriod(dwMachineNumber, ref dwPeriodInfo);
            return retVal;
        }
        
        /// <summary>
        /// GetHoliday 메서드
        /// </summary>
        public virtual bool GetHoliday(int dwMachineNumber, ref int dwHolidayInfo)
        {
            // Unlike SetHoliday, this takes no holiday number, only the machine number and the ref
            // info.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetHoliday", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetHoliday(dwMachineNumber, ref dwHolidayInfo);
            return retVal;
        }
        
        /// <summary>
        /// ReadGeneralLogCount 메서드
        /// </summary>
        public virtual bool ReadGeneralLogCount(int dwMachineNumber, ref int dwCount)
        {
            // dwCount is written by the control through the reference and is valid only when the
            // bool result is true.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ReadGeneralLogCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.ReadGeneralLogCount(dwMachineNumber, ref dwCount);
            return retVal;
        }
        
        /// <summary>
        /// ReadDoorStatus 메서드
        /// </summary>
        public virtual bool ReadDoorStatus(int dwMachineNumber, ref int dwStatus)
        {
            // dwStatus comes back by reference. GetDoorStatus, further down, is a separate control
            // method with a similar shape.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ReadDoorStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.ReadDoorStatus(dwMachineNumber, ref dwStatus);
            return retVal;
        }
        
        /// <summary>
        /// RegRestore 메서드
        /// </summary>
        public virtual bool RegRestore(int dwMachineNumber, int dwEMachineNumber, ref Object lpszFileName)
        {
            // lpszFileName is a ref Object, so a string has to be placed in an object-typed
            // variable before it can be passed. The control may also replace that variable's
            // contents.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("RegRestore", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.RegRestore(dwMachineNumber, dwEMachineNumber, ref lpszFileName);
            return retVal;
        }
        
        /// <summary>
        /// RegBackup 메서드
        /// </summary>
        public virtual bool RegBackup(int dwMachineNumber, int dwEMachineNumber, ref Object lpszFileName)
        {
            // Same argument layout as RegRestore. The file name again travels as a VARIANT by
            // reference.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("RegBackup", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.RegBackup(dwMachineNumber, dwEMachineNumber, ref lpszFileName);
            return retVal;
        }
        
        /// <summary>
        /// SetEnrollDataCS 메서드
        /// </summary>
        public virtual bool SetEnrollDataCS(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber, int dwMachinePrivilege, ref int dwEnrollData, int dwPassWord)
        {
            // dwEnrollData here is a ref int, whereas SetEnrollData takes a ref Object. The two
            // forms are separate control methods.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetEnrollDataCS", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetEnrollDataCS(dwMachineNumber, dwEnrollNumber, dwEMachineNumber, dwBackupNumber, dwMachinePrivilege, ref dwEnrollData, dwPassWord);
            return retVal;
        }
        
        /// <summary>
        /// GetEnrollDataCS 메서드
        /// </summary>
        public virtual bool GetEnrollDataCS(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber, ref int dwMachinePrivilege, ref int dwEnrollData, ref int dwPassWord)
        {
            // Privilege, data and password come back by reference. The first four ints select the
            // record.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetEnrollDataCS", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetEnrollDataCS(dwMachineNumber, dwEnrollNumber, dwEMachineNumber, dwBackupNumber, ref dwMachinePrivilege, ref dwEnrollData, ref dwPassWord);
            return retVal;
        }
        
        /// <summary>
        /// ReadUserDataEmbed 메서드
        /// </summary>
        public virtual bool ReadUserDataEmbed(int dwMachineNumber)
        {
            // Single-argument call, forwarded without any caching.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ReadUserDataEmbed", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.ReadUserDataEmbed(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// GetUserDataEmbed 메서드
        /// </summary>
        public virtual bool GetUserDataEmbed(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwWorkDay, ref int dwLateCount, ref int dwLastCount, ref int dwWorkCount, ref int dwDoWorkCount, ref int dwRestCount, ref int dwHolidayCount, ref int dwWorkNumFrS, ref int dwWorkNumFrSFlag, ref int dwWorkNumFrE, ref int dwWorkNumFrEFlag, ref int dwCountFr, ref int dwWorkNumSeS, ref int dwWorkNumSeSFlag, ref int dwWorkNumSeE, ref int dwWorkNumSeEFlag, ref int dwCountSe, ref int dwWorkNumThS, ref int dwWorkNumThSFlag, ref int dwWorkNumThE, ref int dwWorkNumThEFlag, ref int dwCountTh)
        {
            // Twenty-four ref outputs: nine counters, then three groups of five, each made of a
            // start, start flag, end, end flag and count. The groups use the Fr, Se and Th
            // suffixes.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetUserDataEmbed", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetUserDataEmbed(dwMachineNumber, ref dwTMachineNumber, ref dwEnrollNumber, ref dwWorkDay, ref dwLateCount, ref dwLastCount, ref dwWorkCount, ref dwDoWorkCount, ref dwRestCount, ref dwHolidayCount, ref dwWorkNumFrS, ref dwWorkNumFrSFlag, ref dwWorkNumFrE, ref dwWorkNumFrEFlag, ref dwCountFr, ref dwWorkNumSeS, ref dwWorkNumSeSFlag, ref dwWorkNumSeE, ref dwWorkNumSeEFlag, ref dwCountSe, ref dwWorkNumThS, ref dwWorkNumThSFlag, ref dwWorkNumThE, ref dwWorkNumThEFlag, ref dwCountTh);
            return retVal;
        }
        
        /// <summary>
        /// ReadAllUserDataEmbed 메서드
        /// </summary>
        public virtual bool ReadAllUserDataEmbed(int dwMachineNumber)
        {
            // The machine-wide variant of ReadUserDataEmbed. No state here links it to the Get
            // call that follows.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ReadAllUserDataEmbed", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.ReadAllUserDataEmbed(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// GetAllUserDataEmbed 메서드
        /// </summary>
        public virtual bool GetAllUserDataEmbed(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwWorkDay, ref int dwLateCount, ref int dwLastCount, ref int dwWorkCount, ref int dwDoWorkCount, ref int dwRestCount, ref int dwHolidayCount, ref int dwWorkNumFrS, ref int dwWorkNumFrSFlag, ref int dwWorkNumFrE, ref int dwWorkNumFrEFlag, ref int dwCountFr, ref int dwWorkNumSeS, ref int dwWorkNumSeSFlag, ref int dwWorkNumSeE, ref int dwWorkNumSeEFlag, ref int dwCountSe, ref int dwWorkNumThS, ref int dwWorkNumThSFlag, ref int dwWorkNumThE, ref int dwWorkNumThEFlag, ref int dwCountTh)
        {
            // Same twenty-four outputs as GetUserDataEmbed, in the same order. Argument order must
            // match exactly, because every parameter is an int.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetAllUserDataEmbed", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetAllUserDataEmbed(dwMachineNumber, ref dwTMachineNumber, ref dwEnrollNumber, ref dwWorkDay, ref dwLateCount, ref dwLastCount, ref dwWorkCount, ref dwDoWorkCount, ref dwRestCount, ref dwHolidayCount, ref dwWorkNumFrS, ref dwWorkNumFrSFlag, ref dwWorkNumFrE, ref dwWorkNumFrEFlag, ref dwCountFr, ref dwWorkNumSeS, ref dwWorkNumSeSFlag, ref dwWorkNumSeE, ref dwWorkNumSeEFlag, ref dwCountSe, ref dwWorkNumThS, ref dwWorkNumThSFlag, ref dwWorkNumThE, ref dwWorkNumThEFlag, ref dwCountTh);
            return retVal;
        }
        
        /// <summary>
        /// GetUserInfoEmbed 메서드
        /// </summary>
        public virtual bool GetUserInfoEmbed(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, ref Object lpszDeptName, ref Object lpszUserName, ref int dwPrivilege, ref int dwWorkNum)
        {
            // The department and user names come back as ref Object VARIANTs, and the privilege
            // and work number as ref ints. The caller converts the objects as needed.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetUserInfoEmbed", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetUserInfoEmbed(dwMachineNumber, dwEnrollNumber, dwEMachineNumber, ref lpszDeptName, ref lpszUserName, ref dwPrivilege, ref dwWorkNum);
            return retVal;
        }
        
        /// <summary>
        /// SetUserInfoEmbed 메서드
        /// </summary>
        public virtual bool SetUserInfoEmbed(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, ref Object lpszDeptName, ref Object lpszUserName, int dwPrivilege, int dwWorkNum)
        {
            // The names stay ref Object even when setting, while the privilege and work number go
            // in by value.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetUserInfoEmbed", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetUserInfoEmbed(dwMachineNumber, dwEnrollNumber, dwEMachineNumber, ref lpszDeptName, ref lpszUserName, dwPrivilege, dwWorkNum);
            return retVal;
        }
        
        /// <summary>
        /// GetShiftDeptEmbed 메서드
        /// </summary>
        public virtual bool GetShiftDeptEmbed(int dwMachineNumber, ref int shiftDeptData)
        {
            // shiftDeptData is passed by reference, so its first value reaches the control and the
            // result comes back in it.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetShiftDeptEmbed", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetShiftDeptEmbed(dwMachineNumber, ref shiftDeptData);
            return retVal;
        }
        
        /// <summary>
        /// SetShiftDeptEmbed 메서드
        /// </summary>
        public virtual bool SetShiftDeptEmbed(int dwMachineNumber, ref int shiftDeptData)
        {
            // Same signature as GetShiftDeptEmbed. The data still travels by reference.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetShiftDeptEmbed", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetShiftDeptEmbed(dwMachineNumber, ref shiftDeptData);
            return retVal;
        }
        
        /// <summary>
        /// GetUserLongName 메서드
        /// </summary>
        public virtual bool GetUserLongName(int deviceKind, int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, ref Object lpszUserName)
        {
            // deviceKind comes first, before the machine number. The name returns as a ref Object
            // VARIANT.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetUserLongName", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetUserLongName(deviceKind, dwMachineNumber, dwEnrollNumber, dwEMachineNumber, ref lpszUserName);
            return retVal;
        }
        
        /// <summary>
        /// SetUserLongName 메서드
        /// </summary>
        public virtual bool SetUserLongName(int deviceKind, int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, ref Object lpszUserName)
        {
            // Counterpart of GetUserLongName, with identical parameters. The caller's object
            // variable may be changed by the control.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetUserLongName", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetUserLongName(deviceKind, dwMachineNumber, dwEnrollNumber, dwEMachineNumber, ref lpszUserName);
            return retVal;
        }
        
        /// <summary>
        /// GetPassTime 메서드
        /// </summary>
        public virtual bool GetPassTime(int dwMachineNumber, ref int dwPassInfo)
        {
            // dwPassInfo is passed by reference. The same parameter name is reused by the
            // group-time and time-zone calls below, but only its position matters to the control.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetPassTime", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetPassTime(dwMachineNumber, ref dwPassInfo);
            return retVal;
        }
        
        /// <summary>
        /// SetPassTime 메서드
        /// </summary>
        public virtual bool SetPassTime(int dwMachineNumber, ref int dwPassInfo)
        {
            // Setter with the same by-reference parameter as GetPassTime.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetPassTime", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetPassTime(dwMachineNumber, ref dwPassInfo);
            return retVal;
        }
        
        /// <summary>
        /// GetGroupTime 메서드
        /// </summary>
        public virtual bool GetGroupTime(int dwMachineNumber, ref int dwPassInfo)
        {
            // Forwards to a different control method from GetPassTime, even though the parameter
            // name is the same.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetGroupTime", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetGroupTime(dwMachineNumber, ref dwPassInfo);
            return retVal;
        }
        
        /// <summary>
        /// SetGroupTime 메서드
        /// </summary>
        public virtual bool SetGroupTime(int dwMachineNumber, ref int dwPassInfo)
        {
            // Mirrors GetGroupTime with the value passed by reference.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetGroupTime", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetGroupTime(dwMachineNumber, ref dwPassInfo);
            return retVal;
        }
        
        /// <summary>
        /// GetTimeZone 메서드
        /// </summary>
        public virtual bool GetTimeZone(int dwMachineNumber, ref int dwPassInfo)
        {
            // Another by-reference call on dwPassInfo, forwarded to the time-zone method of the
            // control.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetTimeZone", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetTimeZone(dwMachineNumber, ref dwPassInfo);
            return retVal;
        }
        
        /// <summary>
        /// SetTimeZone 메서드
        /// </summary>
        public virtual bool SetTimeZone(int dwMachineNumber, ref int dwPassInfo)
        {
            // Counterpart of GetTimeZone. The wrapper adds no validation.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetTimeZone", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetTimeZone(dwMachineNumber, ref dwPassInfo);
            return retVal;
        }
        
        /// <summary>
        /// GetUserCtrl 메서드
        /// </summary>
        public virtual bool GetUserCtrl(int dwMachineNumber, int dwEnrollNumber, ref int dwZone, ref int dwStYear, ref int dwStMonth, ref int dwStDay, ref int dwEndYear, ref int dwEndMonth, ref int dwEndDay, ref int dwCtrl)
        {
            // Eight ref outputs. Dates here run year, month, day, unlike SetDaylightSavings, which
            // puts the month first.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetUserCtrl", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetUserCtrl(dwMachineNumber, dwEnrollNumber, ref dwZone, ref dwStYear, ref dwStMonth, ref dwStDay, ref dwEndYear, ref dwEndMonth, ref dwEndDay, ref dwCtrl);
            return retVal;
        }
        
        /// <summary>
        /// SetUserCtrl 메서드
        /// </summary>
        public virtual bool SetUserCtrl(int dwMachineNumber, int dwEnrollNumber, int dwZone, int dwStYear, int dwStMonth, int dwStDay, int dwEndYear, int dwEndMonth, int dwEndDay, int dwCtrl)
        {
            // The same ten values as GetUserCtrl, passed by value in the same order.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetUserCtrl", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetUserCtrl(dwMachineNumber, dwEnrollNumber, dwZone, dwStYear, dwStMonth, dwStDay, dwEndYear, dwEndMonth, dwEndDay, dwCtrl);
            return retVal;
        }
        
        /// <summary>
        /// GetDoorKey 메서드
        /// </summary>
        public virtual bool GetDoorKey(int dwMachineNumber, ref int dwOpenDoorTime, ref int dwOpenAlarmTime, ref int dwForceOpenTime, ref int dwInputAlarm1, ref int dwInputAlarm2, ref int dwForceAlarmFlag, ref int dwForceAlarmAct, ref int dwVrefyMode, ref int dwUserPeriod, ref int dwWeigand, ref int dwAntiPassback)
        {
            // Eleven ref outputs covering door timing, alarm and mode settings. The spellings
            // dwVrefyMode and dwWeigand are the parameter names as declared.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDoorKey", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetDoorKey(dwMachineNumber, ref dwOpenDoorTime, ref dwOpenAlarmTime, ref dwForceOpenTime, ref dwInputAlarm1, ref dwInputAlarm2, ref dwForceAlarmFlag, ref dwForceAlarmAct, ref dwVrefyMode, ref dwUserPeriod, ref dwWeigand, ref dwAntiPassback);
            return retVal;
        }
        
        /// <summary>
        /// SetDoorKey 메서드
        /// </summary>
        public virtual bool SetDoorKey(int dwMachineNumber, int dwOpenDoorTime, int dwOpenAlarmTime, int dwForceOpenTime, int dwInputAlarm1, int dwInputAlarm2, int dwForceAlarmFlag, int dwForceAlarmAct, int dwVrefyMode, int dwUserPeriod, int dwWeigand, int dwAntiPassback)
        {
            // The same eleven settings as GetDoorKey, by value and in the same positional order.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetDoorKey", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetDoorKey(dwMachineNumber, dwOpenDoorTime, dwOpenAlarmTime, dwForceOpenTime, dwInputAlarm1, dwInputAlarm2, dwForceAlarmFlag, dwForceAlarmAct, dwVrefyMode, dwUserPeriod, dwWeigand, dwAntiPassback);
            return retVal;
        }
        
        /// <summary>
        /// LogWatchGet 메서드
        /// </summary>
        public virtual bool LogWatchGet(int dwMachineNumber, ref int dwEnrollNumber, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwSecond, ref int dwVerifyMode, ref int dwEvent, ref int dwDoorStatus)
        {
            // Ten ref outputs, including seconds, the event and the door status. Each call returns
            // whatever single record the control reports.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("LogWatchGet", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.LogWatchGet(dwMachineNumber, ref dwEnrollNumber, ref dwYear, ref dwMonth, ref dwDay, ref dwHour, ref dwMinute, ref dwSecond, ref dwVerifyMode, ref dwEvent, ref dwDoorStatus);
            return retVal;
        }
        
        /// <summary>
        /// ReadDrGeneralLogData 메서드
        /// </summary>
        public virtual bool ReadDrGeneralLogData(int dwMachineNumber)
        {
            // Takes only the machine number. Nothing is kept here for GetDrGeneralLogData.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ReadDrGeneralLogData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.ReadDrGeneralLogData(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// GetDrGeneralLogData 메서드
        /// </summary>
        public virtual bool GetDrGeneralLogData(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwVerifyMode, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwEvent)
        {
            // Ten ref outputs ending with dwEvent rather than dwSecond, so this differs from
            // GetGeneralLogData in its last field.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDrGeneralLogData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetDrGeneralLogData(dwMachineNumber, ref dwTMachineNumber, ref dwEnrollNumber, ref dwEMachineNumber, ref dwVerifyMode, ref dwYear, ref dwMonth, ref dwDay, ref dwHour, ref dwMinute, ref dwEvent);
            return retVal;
        }
        
        /// <summary>
        /// ReadDrAllGLogData 메서드
        /// </summary>
        public virtual bool ReadDrAllGLogData(int dwMachineNumber)
        {
            // The all-records counterpart of ReadDrGeneralLogData. It is forwarded untouched.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ReadDrAllGLogData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.ReadDrAllGLogData(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// GetBackupNumber 메서드
        /// </summary>
        public virtual int GetBackupNumber(int dwMachineNumber)
        {
            // Returns the control's int directly instead of a success flag.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetBackupNumber", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetBackupNumber(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// GetProductCode 메서드
        /// </summary>
        public virtual bool GetProductCode(int dwMachineNumber, ref string lpszProductCode)
        {
            // lpszProductCode is a ref string, marshalled as a BSTR by reference, so the caller's
            // string variable is replaced with the control's text.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetProductCode", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetProductCode(dwMachineNumber, ref lpszProductCode);
            return retVal;
        }
        
        /// <summary>
        /// EmptyEnrollData 메서드
        /// </summary>
        public virtual bool EmptyEnrollData(int dwMachineNumber)
        {
            // Takes only the machine number. The wrapper does not ask for confirmation or keep a
            // copy.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("EmptyEnrollData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.EmptyEnrollData(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// EmptyGeneralLogData 메서드
        /// </summary>
        public virtual bool EmptyGeneralLogData(int dwMachineNumber)
        {
            // Same shape as EmptyEnrollData, forwarded to the general-log method.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("EmptyGeneralLogData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.EmptyGeneralLogData(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// EmptySuperLogData 메서드
        /// </summary>
        public virtual bool EmptySuperLogData(int dwMachineNumber)
        {
            // Same shape again, for the super-log method.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("EmptySuperLogData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.EmptySuperLogData(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// GetUserName 메서드
        /// </summary>
        public virtual bool GetUserName(int deviceKind, int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, ref Object lpszUserName)
        {
            // Same layout as GetUserLongName but a separate control method. The name comes back as
            // a ref Object.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetUserName", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetUserName(deviceKind, dwMachineNumber, dwEnrollNumber, dwEMachineNumber, ref lpszUserName);
            return retVal;
        }
        
        /// <summary>
        /// SetUserName 메서드
        /// </summary>
        public virtual bool SetUserName(int deviceKind, int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, ref Object lpszUserName)
        {
            // Counterpart of GetUserName with identical parameters.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetUserName", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetUserName(deviceKind, dwMachineNumber, dwEnrollNumber, dwEMachineNumber, ref lpszUserName);
            return retVal;
        }
        
        /// <summary>
        /// GetCompanyName 메서드
        /// </summary>
        public virtual bool GetCompanyName(int dwMachineNumber, ref Object dwCompanyName)
        {
            // The parameter is named dwCompanyName but is a ref Object, so it carries whatever
            // VARIANT the control returns.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetCompanyName", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetCompanyName(dwMachineNumber, ref dwCompanyName);
            return retVal;
        }
        
        /// <summary>
        /// SetCompanyName 메서드
        /// </summary>
        public virtual bool SetCompanyName(int dwMachineNumber, int vKind, ref Object dwCompanyName)
        {
            // Adds vKind before the name, which GetCompanyName does not take.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetCompanyName", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetCompanyName(dwMachineNumber, vKind, ref dwCompanyName);
            return retVal;
        }
        
        /// <summary>
        /// GetDoorStatus 메서드
        /// </summary>
        public virtual bool GetDoorStatus(int dwMachineNumber, ref int dwValue)
        {
            // dwValue receives the status by reference. This is distinct from ReadDoorStatus
            // above.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDoorStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetDoorStatus(dwMachineNumber, ref dwValue);
            return retVal;
        }
        
        /// <summary>
        /// SetDoorStatus 메서드
        /// </summary>
        public virtual bool SetDoorStatus(int dwMachineNumber, int dwValue)
        {
            // dwValue is passed by value here, while GetDoorStatus takes it by reference.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetDoorStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetDoorStatus(dwMachineNumber, dwValue);
            return retVal;
        }
        
        /// <summary>
        /// GetBellTime 메서드
        /// </summary>
        public virtual bool GetBellTime(int dwMachineNumber, ref int dwValue, ref int dwBellInfo)
        {
            // dwValue and dwBellInfo are both by reference, matching GetBellTime20 but calling a
            // different control method.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetBellTime", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetBellTime(dwMachineNumber, ref dwValue, ref dwBellInfo);
            return retVal;
        }
        
        /// <summary>
        /// SetBellTime 메서드
        /// </summary>
        public virtual bool SetBellTime(int dwMachineNumber, int dwValue, ref int dwBellInfo)
        {
            // dwValue goes in by value and dwBellInfo by reference, the same pattern as
            // SetBellTime20.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetBellTime", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetBellTime(dwMachineNumber, dwValue, ref dwBellInfo);
            return retVal;
        }
        
        /// <summary>
        /// SetIPAddress 메서드
        /// </summary>
        public virtual bool SetIPAddress(ref string lpszIPAddress, int dwPortNumber, int dwPassWord)
        {
            // The address is a ref string, so the control may rewrite the caller's string. This
            // call takes no machine number.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetIPAddress", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetIPAddress(ref lpszIPAddress, dwPortNumber, dwPassWord);
            return retVal;
        }
        
        /// <summary>
        /// OpenCommPort 메서드
        /// </summary>
        public virtual bool OpenCommPort(int dwMachineNumber)
        {
            // Takes only the machine number. Whether a port is already open is tracked by the
            // control, not here.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OpenCommPort", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.OpenCommPort(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// CloseCommPort 메서드
        /// </summary>
        public virtual void CloseCommPort()
        {
            // Returns nothing. A null ocx still throws here.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("CloseCommPort", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.CloseCommPort();
        }
        
        /// <summary>
        /// ConvertPassword 메서드
        /// </summary>
        public virtual void ConvertPassword(int dwSrcPSW, int dwDestPSW, int dwLength)
        {
            // Returns nothing, and all three arguments go in by value, so any result is kept
            // inside the control.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ConvertPassword", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ConvertPassword(dwSrcPSW, dwDestPSW, dwLength);
        }
        
        /// <summary>
        /// IsAllow 메서드
        /// </summary>
        public virtual bool IsAllow(int dwPrivilege, int dwWhich)
        {
            // Takes no machine number and returns the control's bool unchanged.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("IsAllow", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.IsAllow(dwPrivilege, dwWhich);
            return retVal;
        }
        
        /// <summary>
        /// GetModel 메서드
        /// </summary>
        public virtual bool GetModel(int dwMachineNumber, ref int dwdeviceKind, ref int dwDeviceVer)
        {
            // The device kind and version come back by reference.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetModel", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetModel(dwMachineNumber, ref dwdeviceKind, ref dwDeviceVer);
            return retVal;
        }
        
        /// <summary>
        /// GetBackUpSerialNumber 메서드
        /// </summary>
        public virtual bool GetBackUpSerialNumber(int dwMachineNumber, ref string lpszSerialNumber)
        {
            // The serial number comes back through a ref string. This is separate from
            // GetSerialNumber.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetBackUpSerialNumber", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetBackUpSerialNumber(dwMachineNumber, ref lpszSerialNumber);
            return retVal;
        }
        
        /// <summary>
        /// SetGBK 메서드
        /// </summary>
        public virtual bool SetGBK(int dwMachineNumber, int dwGBK)
        {
            // dwGBK is forwarded as an int without interpretation.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetGBK", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetGBK(dwMachineNumber, dwGBK);
            return retVal;
        }
        
        /// <summary>
        /// SetValidPeriod 메서드
        /// </summary>
        public virtual bool SetValidPeriod(int dwMachineNumber, int dwStYear, int dwStMonth, int dwStDate, int dwEndYear, int dwEndMonth, int dwEndDate)
        {
            // Dates are given as year, month, date for both the start and the end. Positional ints
            // mean swapped fields still compile.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetValidPeriod", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetValidPeriod(dwMachineNumber, dwStYear, dwStMonth, dwStDate, dwEndYear, dwEndMonth, dwEndDate);
            return retVal;
        }
        
        /// <summary>
        /// SetHoliday 메서드
        /// </summary>
        public virtual bool SetHoliday(int dwMachineNumber, int dwHolidayNum, ref int dwHolidayInfo)
        {
            // dwHolidayNum selects the entry, and dwHolidayInfo goes by reference.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetHoliday", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetHoliday(dwMachineNumber, dwHolidayNum, ref dwHolidayInfo);
            return retVal;
        }
        
        /// <summary>
        /// SetPeriod 메서드
        /// </summary>
        public virtual bool SetPeriod(int dwMachineNumber, int dwPeriodNum, ref int dwPeriodInfo)
        {
            // Same pattern as SetHoliday, using a period number.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetPeriod", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetPeriod(dwMachineNumber, dwPeriodNum, ref dwPeriodInfo);
            return retVal;
        }
        
        /// <summary>
        /// SetUserPeriod 메서드
        /// </summary>
        public virtual bool SetUserPeriod(int dwMachineNumber, int dwEnrollNumber, int dwPeriod0, int dwPeriod1, int dwPeriod2, int dwPeriod3)
        {
            // The four period ints are passed by value in slot order 0 through 3.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetUserPeriod", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetUserPeriod(dwMachineNumber, dwEnrollNumber, dwPeriod0, dwPeriod1, dwPeriod2, dwPeriod3);
            return retVal;
        }
        
        /// <summary>
        /// GetValidPeriod 메서드
        /// </summary>
        public virtual bool GetValidPeriod(int dwMachineNumber, ref int dwStYear, ref int dwStMonth, ref int dwStDate, ref int dwEndYear, ref int dwEndMonth, ref int dwEndDate)
        {
            // Six ref outputs, in the same order as SetValidPeriod's inputs.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetValidPeriod", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetValidPeriod(dwMachineNumber, ref dwStYear, ref dwStMonth, ref dwStDate, ref dwEndYear, ref dwEndMonth, ref dwEndDate);
            return retVal;
        }
        
        /// <summary>
        /// GetUserPeriod 메서드
        /// </summary>
        public virtual bool GetUserPeriod(int dwMachineNumber, int dwEnrollNumber, ref int dwPeriod0, ref int dwPeriod1, ref int dwPeriod2, ref int dwPeriod3)
        {
            // Four ref outputs, in the same slot order as SetUserPeriod.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetUserPeriod", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetUserPeriod(dwMachineNumber, dwEnrollNumber, ref dwPeriod0, ref dwPeriod1, ref dwPeriod2, ref dwPeriod3);
            return retVal;
        }
        
        /// <summary>
        /// UserPeriodDelete 메서드
        /// </summary>
        public virtual bool UserPeriodDelete(int dwMachineNumber, int dwEnrollNumber)
        {
            // Takes the machine number and the enroll number only.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("UserPeriodDelete", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.UserPeriodDelete(dwMachineNumber, dwEnrollNumber);
            return retVal;
        }
        
        /// <summary>
        /// SetDoorDelay 메서드
        /// </summary>
        public virtual bool SetDoorDelay(int dwMachineNumber, int dwDelay)
        {
            // dwDelay is passed through with no unit conversion.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetDoorDelay", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetDoorDelay(dwMachineNumber, dwDelay);
            return retVal;
        }
        
        /// <summary>
        /// SetLockType 메서드
        /// </summary>
        public virtual bool SetLockType(int dwMachineNumber, int dwLockType)
        {
            // dwLockType is passed on as a raw int.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetLockType", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetLockType(dwMachineNumber, dwLockType);
            return retVal;
        }
        
        /// <summary>
        /// SetOpenDoorOverTime 메서드
        /// </summary>
        public virtual bool SetOpenDoorOverTime(int dwMachineNumber, int dwOverTime)
        {
            // dwOverTime is passed through unchanged.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetOpenDoorOverTime", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetOpenDoorOverTime(dwMachineNumber, dwOverTime);
            return retVal;
        }
        
        /// <summary>
        /// SetIllegalTime 메서드
        /// </summary>
        public virtual bool SetIllegalTime(int dwMachineNumber, int dwIllegalTime)
        {
            // dwIllegalTime is passed through unchanged.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetIllegalTime", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetIllegalTime(dwMachineNumber, dwIllegalTime);
            return retVal;
        }
        
        /// <summary>
        /// GetEnrollData 메서드
        /// </summary>
        public virtual bool GetEnrollData(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber, ref int dwMachinePrivilege, ref Object dwEnrollData, ref int dwPassWord)
        {
            // dwEnrollData is a ref Object, so the data returns as whatever VARIANT content the
            // control stores, and the caller must cast it.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetEnrollData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetEnrollData(dwMachineNumber, dwEnrollNumber, dwEMachineNumber, dwBackupNumber, ref dwMachinePrivilege, ref dwEnrollData, ref dwPassWord);
            return retVal;
        }
        
        /// <summary>
        /// SetEnrollData 메서드
        /// </summary>
        public virtual bool SetEnrollData(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber, int dwMachinePrivilege, ref Object dwEnrollData, int dwPassWord)
        {
            // The data goes in as a ref Object while the privilege and password go by value, which
            // differs from SetEnrollDataCS's ref int.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetEnrollData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetEnrollData(dwMachineNumber, dwEnrollNumber, dwEMachineNumber, dwBackupNumber, dwMachinePrivilege, ref dwEnrollData, dwPassWord);
            return retVal;
        }
        
        /// <summary>
        /// DeleteEnrollData 메서드
        /// </summary>
        public virtual bool DeleteEnrollData(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber)
        {
            // The four ints identify the record to delete. No local bookkeeping is updated.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DeleteEnrollData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.DeleteEnrollData(dwMachineNumber, dwEnrollNumber, dwEMachineNumber, dwBackupNumber);
            return retVal;
        }
        
        /// <summary>
        /// ReadSuperLogData 메서드
        /// </summary>
        public virtual bool ReadSuperLogData(int dwMachineNumber)
        {
            // Takes only the machine number, and no cursor is kept in this class.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ReadSuperLogData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.ReadSuperLogData(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// GetSuperLogData 메서드
        /// </summary>
        public virtual bool GetSuperLogData(int dwMachineNumber, ref int dwTMachineNumber, ref int dwSEnrollNumber, ref int dwSMachineNumber, ref int dwGEnrollNumber, ref int dwGMachineNumber, ref int dwManipulation, ref int dwBackupNumber, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute)
        {
            // Twelve ref outputs, covering two enroll and machine number pairs, the manipulation,
            // the backup number and the date parts down to minutes.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetSuperLogData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetSuperLogData(dwMachineNumber, ref dwTMachineNumber, ref dwSEnrollNumber, ref dwSMachineNumber, ref dwGEnrollNumber, ref dwGMachineNumber, ref dwManipulation, ref dwBackupNumber, ref dwYear, ref dwMonth, ref dwDay, ref dwHour, ref dwMinute);
            return retVal;
        }
        
        /// <summary>
        /// ReadGeneralLogData 메서드
        /// </summary>
        public virtual bool ReadGeneralLogData(int dwMachineNumber)
        {
            // Takes only the machine number. It is separate from ReadGeneralLogDataFunc.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ReadGeneralLogData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.ReadGeneralLogData(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// GetGeneralLogData 메서드
        /// </summary>
        public virtual bool GetGeneralLogData(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwVerifyMode, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwSecond)
        {
            // Ten ref outputs ending with dwSecond.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetGeneralLogData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetGeneralLogData(dwMachineNumber, ref dwTMachineNumber, ref dwEnrollNumber, ref dwEMachineNumber, ref dwVerifyMode, ref dwYear, ref dwMonth, ref dwDay, ref dwHour, ref dwMinute, ref dwSecond);
            return retVal;
        }
        
        /// <summary>
        /// ReadAllSLogData 메서드
        /// </summary>
        public virtual bool ReadAllSLogData(int dwMachineNumber)
        {
            // Takes only the machine number and is forwarded untouched.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ReadAllSLogData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.ReadAllSLogData(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// GetAllSLogData 메서드
        /// </summary>
        public virtual bool GetAllSLogData(int dwMachineNumber, ref int dwTMachineNumber, ref int dwSEnrollNumber, ref int dwSMachineNumber, ref int dwGEnrollNumber, ref int dwGMachineNumber, ref int dwManipulation, ref int dwBackupNumber, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute)
        {
            // Same twelve outputs as GetSuperLogData, in the same order.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetAllSLogData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetAllSLogData(dwMachineNumber, ref dwTMachineNumber, ref dwSEnrollNumber, ref dwSMachineNumber, ref dwGEnrollNumber, ref dwGMachineNumber, ref dwManipulation, ref dwBackupNumber, ref dwYear, ref dwMonth, ref dwDay, ref dwHour, ref dwMinute);
            return retVal;
        }
        
        /// <summary>
        /// ReadAllGLogData 메서드
        /// </summary>
        public virtual bool ReadAllGLogData(int dwMachineNumber)
        {
            // Takes only the machine number. No state links it to the GetAllGLogData call.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ReadAllGLogData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.ReadAllGLogData(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// GetAllGLogData 메서드
        /// </summary>
        public virtual bool GetAllGLogData(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwVerifyMode, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwSecond)
        {
            // Same ten outputs as GetGeneralLogData, in the same order.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetAllGLogData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetAllGLogData(dwMachineNumber, ref dwTMachineNumber, ref dwEnrollNumber, ref dwEMachineNumber, ref dwVerifyMode, ref dwYear, ref dwMonth, ref dwDay, ref dwHour, ref dwMinute, ref dwSecond);
            return retVal;
        }
        
        /// <summary>
        /// GetDeviceStatus 메서드
        /// </summary>
        public virtual bool GetDeviceStatus(int dwMachineNumber, int dwStatus, ref int dwValue)
        {
            // The machine number comes first here. GetDeviceStatus_EXT takes none and uses pData
            // instead.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDeviceStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetDeviceStatus(dwMachineNumber, dwStatus, ref dwValue);
            return retVal;
        }
        
        /// <summary>
        /// GetDeviceInfo 메서드
        /// </summary>
        public virtual bool GetDeviceInfo(int dwMachineNumber, int dwInfo, ref int dwValue)
        {
            // dwValue receives the result by reference.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDeviceInfo", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetDeviceInfo(dwMachineNumber, dwInfo, ref dwValue);
            return retVal;
        }
        
        /// <summary>
        /// SetDeviceInfo 메서드
        /// </summary>
        public virtual bool SetDeviceInfo(int dwMachineNumber, int dwInfo, int dwValue)
        {
            // dwValue is passed by value, unlike SetDeviceInfo_EXT, which passes pData by
            // reference.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetDeviceInfo", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetDeviceInfo(dwMachineNumber, dwInfo, dwValue);
            return retVal;
        }
        
        /// <summary>
        /// EnableDevice 메서드
        /// </summary>
        public virtual bool EnableDevice(int dwMachineNumber, int bFlag)
        {
            // bFlag is an int and is forwarded without conversion.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("EnableDevice", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.EnableDevice(dwMachineNumber, bFlag);
            return retVal;
        }
        
        /// <summary>
        /// EnableUser 메서드
        /// </summary>
        public virtual bool EnableUser(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber, int bFlag)
        {
            // Four ints identify the user, and bFlag is passed as an int.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("EnableUser", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.EnableUser(dwMachineNumber, dwEnrollNumber, dwEMachineNumber, dwBackupNumber, bFlag);
            return retVal;
        }
        
        /// <summary>
        /// SetDeviceTime 메서드
        /// </summary>
        public virtual bool SetDeviceTime(int dwMachineNumber)
        {
            // Takes only the machine number. The time sent is decided by the control, unlike
            // SetDeviceTimeEx.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetDeviceTime", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.SetDeviceTime(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// GetDeviceTime 메서드
        /// </summary>
        public virtual bool GetDeviceTime(int dwMachineNumber, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwDayOfWeek)
        {
            // Six ref outputs ending in dwDayOfWeek, with no seconds field.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDeviceTime", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetDeviceTime(dwMachineNumber, ref dwYear, ref dwMonth, ref dwDay, ref dwHour, ref dwMinute, ref dwDayOfWeek);
            return retVal;
        }
        
        /// <summary>
        /// PowerOnAllDevice 메서드
        /// </summary>
        public virtual bool PowerOnAllDevice()
        {
            // Takes no arguments and returns the control's bool.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PowerOnAllDevice", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.PowerOnAllDevice();
            return retVal;
        }
        
        /// <summary>
        /// PowerOffDevice 메서드
        /// </summary>
        public virtual bool PowerOffDevice(int dwMachineNumber)
        {
            // Takes only the machine number, forwarded unchanged.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PowerOffDevice", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.PowerOffDevice(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// ModifyPrivilege 메서드
        /// </summary>
        public virtual bool ModifyPrivilege(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber, int dwMachinePrivilege)
        {
            // The new privilege is passed by value after the four identifying ints.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ModifyPrivilege", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.ModifyPrivilege(dwMachineNumber, dwEnrollNumber, dwEMachineNumber, dwBackupNumber, dwMachinePrivilege);
            return retVal;
        }
        
        /// <summary>
        /// ReadAllUserID 메서드
        /// </summary>
        public virtual bool ReadAllUserID(int dwMachineNumber)
        {
            // Returns a bool, whereas ReadAllUserID_EXT returns an int and takes no argument.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ReadAllUserID", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.ReadAllUserID(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// GetAllUserID 메서드
        /// </summary>
        public virtual bool GetAllUserID(int dwMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwBackupNumber, ref int dwMachinePrivilege, ref int dwEnable)
        {
            // Five ref outputs, including dwEnable, all written by the control.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetAllUserID", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetAllUserID(dwMachineNumber, ref dwEnrollNumber, ref dwEMachineNumber, ref dwBackupNumber, ref dwMachinePrivilege, ref dwEnable);
            return retVal;
        }
        
        /// <summary>
        /// GetSerialNumber 메서드
        /// </summary>
        public virtual bool GetSerialNumber(int dwMachineNumber, ref string lpszSerialNumber)
        {
            // The serial number comes back through a ref string, which the control may replace.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetSerialNumber", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetSerialNumber(dwMachineNumber, ref lpszSerialNumber);
            return retVal;
        }
        
        /// <summary>
        /// ClearKeeperData 메서드
        /// </summary>
        public virtual bool ClearKeeperData(int dwMachineNumber)
        {
            // Takes only the machine number and keeps no local state.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ClearKeeperData", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.ClearKeeperData(dwMachineNumber);
            return retVal;
        }
        
        /// <summary>
        /// GetLastError 메서드
        /// </summary>
        public virtual bool GetLastError(ref int dwErrorCode)
        {
            // The error code is written into dwErrorCode by reference, and the bool is passed back
            // as the control returns it.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetLastError", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.GetLastError(ref dwErrorCode);
            return retVal;
        }
        #endregion
        
        #region 이벤트 처리
        /// <summary>
        /// AxHost calls this to connect the control's events. The multicaster must exist first,
        /// because ConnectionPointCookie advises that object on the _DSB100PCEvents connection
        /// point of ocx. This relies on ocx already being set by AttachInterfaces.
        /// </summary>
        protected override void CreateSink()
        {
            // Any exception here is discarded. If the connection fails, OnReceiveEvent never
            // fires, and cookie keeps its previous value.
            try
            {
                // A new multicaster is created on each call, so an earlier one is no longer
                // referenced from this field.
                this.eventMulticaster = new AxSB100PCEventMulticaster(this);
                // The cookie is stored so that DetachSink can later call Disconnect on this same
                // connection.
                this.cookie = new ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(SB100PCLib._DSB100PCEvents));
            }
            catch (System.Exception)
            {
            }
        }
        
        /// <summary>
        /// AxHost calls this to unhook events. It undoes exactly the connection recorded by
        /// CreateSink.
        /// </summary>
        protected override void DetachSink()
        {
            try
            {
                // Any exception is discarded, including the one raised when cookie was never
                // assigned, so detaching cannot stop teardown.
                this.cookie.Disconnect();
            }
            catch (System.Exception)
            {
            }
        }
        
        /// <summary>
        /// AxHost calls this once the COM object exists. The cast gives the typed interface that
        /// every member of this class uses.
        /// </summary>
        protected override void AttachInterfaces()
        {
            try
            {
                // If the object does not implement _DSB100PC, the cast exception is discarded and
                // ocx keeps its previous value, so later member calls throw
                // InvalidActiveXStateException if it was null.
                this.ocx = ((SB100PCLib._DSB100PC)(this.GetOcx()));
            }
            catch (System.Exception)
            {
            }
        }
        
        /// <summary>
        /// The only member here that invokes OnReceiveEvent handlers. It is internal so that code
        /// elsewhere in the assembly can deliver events, and it passes sender and e through
        /// unchanged.
        /// </summary>
        internal void RaiseOnOnReceiveEvent(object sender, _DSB100PCEvents_OnReceiveEventEvent e)
        {
            // With no subscribers the field is null, and the event is simply dropped.
            if ((this._DSB100PCEvents_OnReceiveEventEvent != null))
            {
                this._DSB100PCEvents_OnReceiveEventEvent(sender, e);
            }
        }
        #endregion
    }
}

#pragma warning restore 1591
