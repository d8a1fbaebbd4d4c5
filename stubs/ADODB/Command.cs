// Stand-in for ADODB.Command, Parameters and Parameter (COM) handing the work to MySqlConnector:
// the parameters fill the '?' placeholders of CommandText in the order they were appended.
using System.Collections.Generic;

namespace ADODB
{
    public class Command
    {
        public Connection ActiveConnection { get; set; }
        public string CommandText { get; set; } = "";
        public Parameters Parameters { get; } = new Parameters();

        public Parameter CreateParameter(string Name = "", DataTypeEnum Type = 0,
            ParameterDirectionEnum Direction = ParameterDirectionEnum.adParamInput, int Size = 0, object Value = null)
        {
            return new Parameter { Value = Value };
        }

        public Recordset Execute()
        {
            var rs = new Recordset();
            Run(rs);
            return rs;
        }

        internal void Run(Recordset into)
        {
            if (ActiveConnection == null) throw Recordset.Closed();
            ActiveConnection.Run(CommandText, Parameters.List, into);
        }
    }

    public class Parameters
    {
        internal readonly List<Parameter> List = new List<Parameter>();

        public void Append(Parameter Object) => List.Add(Object);
    }

    public class Parameter
    {
        internal object Value;
    }
}
