''' <summary>
''' Sub delegate that takes a native pointer and an integer flag and returns nothing.
''' </summary>
Friend Delegate Sub WaitTimerCallback(ByVal lpParameter As IntPtr, ByVal TimerOrWaitFired As Integer)
