// Stand-in for an instrument ActiveX control, which cannot be had here (no COM, no control). It is
// only the control's event source: one connection point, for the event interface it is made with,
// that keeps the sinks advised on it and calls an event's method on each of them, as the control
// does through IDispatch. It draws nothing and holds no properties.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;

namespace isAnalogControl
{
    public class StandInControl : IConnectionPointContainer, IConnectionPoint
    {
        const int CONNECT_E_NOCONNECTION = unchecked((int)0x80040200);
        const int CONNECT_E_CANNOTCONNECT = unchecked((int)0x80040202);

        readonly Guid eventInterface;
        readonly SortedDictionary<int, object> sinks = new SortedDictionary<int, object>();
        int lastCookie;

        public StandInControl(Guid eventInterface)
        {
            this.eventInterface = eventInterface;
        }

        /// <summary>The sinks advised now, in the order they were advised.</summary>
        public IEnumerable<object> Sinks => sinks.Values.ToList();

        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
        {
            if (riid != eventInterface)
                throw new COMException("No connection point for " + riid, CONNECT_E_NOCONNECTION);
            ppCP = this;
        }

        public void Advise(object pUnkSink, out int pdwCookie)
        {
            if (EventInterfaceOf(pUnkSink) == null)
                throw new COMException("The sink does not implement " + eventInterface, CONNECT_E_CANNOTCONNECT);
            pdwCookie = ++lastCookie;
            sinks.Add(pdwCookie, pUnkSink);
        }

        public void Unadvise(int dwCookie)
        {
            if (!sinks.Remove(dwCookie))
                throw new COMException("No sink advised with cookie " + dwCookie, CONNECT_E_NOCONNECTION);
        }

        /// <summary>
        /// Raises the event: calls its method on every advised sink. By-reference arguments come
        /// back in args, each sink seeing what the one before it left there.
        /// </summary>
        public void Raise(string eventName, params object[] args)
        {
            foreach (object sink in Sinks)
                EventInterfaceOf(sink).GetMethod(eventName).Invoke(sink, args);
        }

        Type EventInterfaceOf(object sink) => sink.GetType().GetInterfaces().FirstOrDefault(i => i.GUID == eventInterface);

        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum) => throw new NotImplementedException();
        public void GetConnectionInterface(out Guid pIID) => throw new NotImplementedException();
        public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC) => throw new NotImplementedException();
        public void EnumConnections(out IEnumConnections ppEnum) => throw new NotImplementedException();
    }
}
