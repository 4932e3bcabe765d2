using System;
using System.Collections.Generic;
using System.Linq;
using System.Linq.Expressions;
using System.Reflection;
using System.Runtime.InteropServices;
using isAnalogControl;
using Xunit;

namespace isAnalogLibrary.Tests
{
    public class EventProviderTests
    {
        // What the runtime does on a control's first subscription: it creates the provider that the
        // event interface names and hands it the control.
        static IiLabelXEvents_Event Events(object control) => (IiLabelXEvents_Event)Activator.CreateInstance(
            typeof(IiLabelXEvents_Event).GetCustomAttribute<ComEventInterfaceAttribute>().EventProvider, control);

        [Fact]
        public void Subscribe_advises_sinks_and_events_reach_the_subscribed_handlers_with_ref_arguments_back()
        {
            // The README example.
            var label = new StandInControl(typeof(IiLabelXEvents).GUID);
            var events = (IiLabelXEvents_Event)Activator.CreateInstance(
                typeof(IiLabelXEvents_Event).GetCustomAttribute<ComEventInterfaceAttribute>().EventProvider, label);
            int clicks = 0;
            events.OnClick += () => clicks++;
            events.OnKeyPress += (ref short key) => key = (short)char.ToUpper((char)key);
            events.OnBeforeNewOPCData += (int index, ref object data) => data = (double)data * 2;

            label.Raise("OnClick");
            var keyPress = new object[] { (short)'a' };
            label.Raise("OnKeyPress", keyPress);
            var opcData = new object[] { 1, 21.5 };
            label.Raise("OnBeforeNewOPCData", opcData);
            label.Raise("OnDblClick");

            Assert.Equal(1, clicks);
            Assert.Equal((short)'A', keyPress[0]);
            Assert.Equal(43.0, opcData[1]);
            Assert.Equal(3, label.Sinks.OfType<IiLabelXEvents_SinkHelper>().Count());
        }

        [Fact]
        public void Unsubscribe_unadvises_the_handlers_sink_and_Dispose_unadvises_the_rest()
        {
            var label = new StandInControl(typeof(IiLabelXEvents).GUID);
            var events = Events(label);
            var heard = new List<string>();
            IiLabelXEvents_OnClickEventHandler first = () => heard.Add("first"), second = () => heard.Add("second");
            events.OnClick += first;
            events.OnClick += second;
            events.OnNewOPCData += index => heard.Add("data");

            events.OnClick -= first;
            label.Raise("OnClick");
            Assert.Equal(new[] { "second" }, heard);
            Assert.Equal(2, label.Sinks.Count());

            ((IDisposable)events).Dispose();
            Assert.Empty(label.Sinks);
        }

        [Fact]
        public void A_control_without_the_label_connection_point_fails_the_subscription_and_advises_nothing()
        {
            var knob = new StandInControl(typeof(IiKnobXEvents).GUID);
            var events = Events(knob);

            Assert.Throws<COMException>(() => events.OnClick += () => { });
            Assert.Empty(knob.Sinks);
        }

        [Fact]
        public void Removing_a_handler_that_was_never_added_changes_nothing()
        {
            var label = new StandInControl(typeof(IiLabelXEvents).GUID);
            var events = Events(label);
            int clicks = 0;
            events.OnClick -= () => clicks++;
            events.OnClick += () => clicks++;

            events.OnClick -= () => clicks--;
            events.OnKeyUp -= (ref short key, short shift) => { };
            label.Raise("OnClick");

            Assert.Equal(1, clicks);
            Assert.Single(label.Sinks);
        }

        [Fact]
        public void Knob_sink_helper_forwards_each_event_to_its_delegate_and_drops_it_when_none_is_set()
        {
            var knob = new StandInControl(typeof(IiKnobXEvents).GUID);
            var sink = (IiKnobXEvents_SinkHelper)Activator.CreateInstance(typeof(IiKnobXEvents_SinkHelper), true);
            knob.Advise(sink, out sink.m_dwCookie);
            var heard = new List<string>();
            var expected = new List<string>();
            foreach (var e in typeof(IiKnobXEvents).GetMethods())
            {
                var parameters = e.GetParameters().Select(p => Expression.Parameter(p.ParameterType)).ToArray();
                var args = parameters.Select((p, i) => Convert.ChangeType(i + 1, p.Type.IsByRef ? p.Type.GetElementType() : p.Type)).ToArray();
                knob.Raise(e.Name, args);

                var field = typeof(IiKnobXEvents_SinkHelper).GetField("m_" + e.Name + "Delegate");
                var text = Expression.Call(typeof(string).GetMethod("Join", new[] { typeof(string), typeof(object[]) }), Expression.Constant(" "),
                    Expression.NewArrayInit(typeof(object), new Expression[] { Expression.Constant(e.Name) }.Concat(parameters.Select(p => Expression.Convert(p, typeof(object))))));
                field.SetValue(sink, Expression.Lambda(field.FieldType, Expression.Call(Expression.Constant(heard), "Add", null, text), parameters).Compile());
                knob.Raise(e.Name, args);
                expected.Add(string.Join(" ", new object[] { e.Name }.Concat(args)));
            }
            Assert.Equal(expected, heard);
        }
    }
}
