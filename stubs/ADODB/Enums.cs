// Stand-in for ADODB (COM) handing the work to MySqlConnector: the enum members the code names,
// with ADODB's values.
namespace ADODB
{
    public enum ObjectStateEnum { adStateClosed = 0, adStateOpen = 1 }
    public enum CursorLocationEnum { adUseClient = 3 }
    public enum CursorTypeEnum { adOpenUnspecified = -1 }
    public enum LockTypeEnum { adLockUnspecified = -1 }
    public enum ParameterDirectionEnum { adParamInput = 1 }
    public enum DataTypeEnum { adInteger = 3, adVarChar = 200, adVarWChar = 202 }
}
