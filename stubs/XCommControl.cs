// Stand-in for the XComm ActiveX control and the server and devices behind it, which cannot run
// here (there is no COM). It is what AxHost.GetOcx() returns (stubs/AxHost.cs): a RealProxy that
// answers a cast to any interface of the control.
// - Each method call prints one line on standard output, `XComm Name(arg1, arg2, ...)`, and a
//   property set `XComm Name = value` (invariant culture; ref arguments as they come in; an
//   array as {a, b, ...}). Property gets are not printed.
// - It keeps the property values that are set and returns them on get.
// - XCOMM_SCRIPT (environment variable, read when the control is created) names a text file read
//   line by line: `Name=value` is the answer of that method or property from then on (converted
//   to its type; else the type's default); `Event|arg|arg|...` is an event raised through the
//   connected sink, each arg converted to the type of the sink method's parameter, one event line
//   per tick of a Windows Forms timer (every TickInterval ms) once a sink is connected. The
//   answer lines before the first event line apply at once, those after an event line right
//   after that event is raised.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Runtime.Remoting;
using System.Runtime.Remoting.Messaging;
using System.Runtime.Remoting.Proxies;

namespace Stubs
{
    internal sealed class XCommControl : RealProxy, IRemotingTypeInfo
    {
        public const int TickInterval = 100;

        private readonly Dictionary<string, object> values = new Dictionary<string, object>();
        // each step: an event line, then the answer lines that follow it
        private readonly Queue<List<string>> steps = new Queue<List<string>>();
        private readonly List<KeyValuePair<object, Type>> sinks = new List<KeyValuePair<object, Type>>();
        private System.Windows.Forms.Timer timer;

        public XCommControl() : base(typeof(MarshalByRefObject))
        {
            string script = Environment.GetEnvironmentVariable("XCOMM_SCRIPT");
            if (string.IsNullOrEmpty(script))
            {
                return;
            }
            List<string> step = null;
            foreach (string line in File.ReadAllLines(script).Where(l => l.Trim().Length > 0))
            {
                int answer = line.IndexOf('='), bar = line.IndexOf('|');
                if (answer > 0 && (bar < 0 || answer < bar))
                {
                    if (step == null)
                    {
                        SetAnswer(line);
                    }
                    else
                    {
                        step.Add(line);
                    }
                }
                else
                {
                    step = new List<string> { line };
                    steps.Enqueue(step);
                }
            }
        }

        public string TypeName { get; set; }

        public bool CanCastTo(Type fromType, object o)
        {
            return true;
        }

        public override IMessage Invoke(IMessage msg)
        {
            IMethodCallMessage call = (IMethodCallMessage)msg;
            MethodInfo method = (MethodInfo)call.MethodBase;
            object[] args = call.Args;
            object result = null;
            if (method.DeclaringType == typeof(object) || method.DeclaringType == typeof(MarshalByRefObject))
            {
                result = method.Invoke(this, args);
            }
            else if (method.IsSpecialName && method.Name.StartsWith("set_"))
            {
                string name = method.Name.Substring(4);
                values[name] = args[args.Length - 1];
                Console.WriteLine("XComm " + name + " = " + Show(args[args.Length - 1]));
            }
            else if (method.IsSpecialName && method.Name.StartsWith("get_"))
            {
                result = Answer(method.Name.Substring(4), method.ReturnType);
            }
            else
            {
                Console.WriteLine("XComm " + method.Name + "(" + string.Join(", ", args.Select(Show)) + ")");
                result = Answer(method.Name, method.ReturnType);
            }
            return new ReturnMessage(result, args, args.Length, call.LogicalCallContext, call);
        }

        internal void Connect(object sink, Type eventInterface)
        {
            sinks.Add(new KeyValuePair<object, Type>(sink, eventInterface));
            if (timer == null)
            {
                timer = new System.Windows.Forms.Timer { Interval = TickInterval };
                timer.Tick += (sender, e) => RaiseNext();
            }
            timer.Enabled = steps.Count > 0;
        }

        internal void Disconnect(object sink)
        {
            sinks.RemoveAll(s => s.Key == sink);
            if (sinks.Count == 0 && timer != null)
            {
                timer.Stop();
            }
        }

        private void RaiseNext()
        {
            if (steps.Count == 0)
            {
                timer.Stop();
                return;
            }
            List<string> step = steps.Dequeue();
            string[] parts = step[0].Split('|');
            string name = parts[0].Trim();
            foreach (KeyValuePair<object, Type> sink in sinks.ToArray())
            {
                MethodInfo method = sink.Value.GetMethod(name);
                if (method == null)
                {
                    Console.Error.WriteLine("XComm: no event " + name + " in " + sink.Value.Name);
                    continue;
                }
                // as for a COM event source, what the handlers throw goes no further than here
                try
                {
                    ParameterInfo[] parameters = method.GetParameters();
                    object[] args = new object[parameters.Length];
                    for (int i = 0; i < args.Length; i++)
                    {
                        args[i] = To(i + 1 < parts.Length ? parts[i + 1] : null, parameters[i].ParameterType);
                    }
                    method.Invoke(sink.Key, args);
                }
                catch (Exception e)
                {
                    Console.Error.WriteLine("XComm event " + name + ": " + (e.InnerException ?? e));
                }
            }
            foreach (string line in step.Skip(1))
            {
                SetAnswer(line);
            }
            if (steps.Count == 0)
            {
                timer.Stop();
            }
        }

        private void SetAnswer(string line)
        {
            int at = line.IndexOf('=');
            values[line.Substring(0, at).Trim()] = line.Substring(at + 1);
        }

        private object Answer(string name, Type type)
        {
            object value;
            if (type == typeof(void) || !values.TryGetValue(name, out value) || value == null)
            {
                return To(null, type);
            }
            if (value is string && type != typeof(string) && type != typeof(object))
            {
                return To((string)value, type);
            }
            return type.IsInstanceOfType(value) ? value : Convert.ChangeType(value, type, CultureInfo.InvariantCulture);
        }

        /// <summary>
        /// The script's text as a value of the given type: an array or a structure from its
        /// comma-separated elements or fields (in order), a Boolean also from a number.
        /// </summary>
        private static object To(string text, Type type)
        {
            if (type.IsByRef)
            {
                type = type.GetElementType();
            }
            if (type == typeof(void))
            {
                return null;
            }
            if (text == null)
            {
                return type.IsValueType ? Activator.CreateInstance(type) : null;
            }
            if (type == typeof(string) || type == typeof(object))
            {
                return text;
            }
            if (type.IsEnum)
            {
                return Enum.Parse(type, text, true);
            }
            if (type == typeof(bool))
            {
                double number;
                return double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, out number) ? number != 0 : bool.Parse(text.Trim());
            }
            string[] parts = text.Split(',');
            if (type == typeof(Array) || type.IsArray)
            {
                Type element = type.IsArray ? type.GetElementType() : typeof(string);
                Array array = Array.CreateInstance(element, parts.Length);
                for (int i = 0; i < parts.Length; i++)
                {
                    array.SetValue(To(parts[i], element), i);
                }
                return array;
            }
            if (type.IsValueType && !type.IsPrimitive && type != typeof(decimal) && type != typeof(DateTime))
            {
                object structure = Activator.CreateInstance(type);
                FieldInfo[] fields = type.GetFields().OrderBy(f => f.MetadataToken).ToArray();
                for (int i = 0; i < fields.Length && i < parts.Length; i++)
                {
                    fields[i].SetValue(structure, To(parts[i], fields[i].FieldType));
                }
                return structure;
            }
            return Convert.ChangeType(text.Trim(), type, CultureInfo.InvariantCulture);
        }

        private static string Show(object value)
        {
            Array array = value as Array;
            if (array != null)
            {
                return "{" + string.Join(", ", array.Cast<object>().Select(Show)) + "}";
            }
            return Convert.ToString(value, CultureInfo.InvariantCulture);
        }
    }
}
