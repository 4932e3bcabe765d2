namespace isAnalogLibrary
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// Coclass interfaces: each carries the IID of its control's default interface and names its
    /// coclass, so on Windows "new iKnobX()" creates iKnobXClass.
    /// </summary>
    [ComImport, Guid("C5412DC3-2E2F-11D3-85BF-00105AC8B715"), CoClass(typeof(iKnobXClass))]
    public interface iKnobX : IiKnobX, IiKnobXEvents_Event { }

    [ComImport, Guid("C5412E02-2E2F-11D3-85BF-00105AC8B715"), CoClass(typeof(iSliderXClass))]
    public interface iSliderX : IiSliderX, IiSliderXEvents_Event { }

    [ComImport, Guid("C5412DB4-2E2F-11D3-85BF-00105AC8B715"), CoClass(typeof(iAnalogOutputXClass))]
    public interface iAnalogOutputX : IiAnalogOutputX, IiAnalogOutputXEvents_Event { }

    [ComImport, Guid("C5412DD1-2E2F-11D3-85BF-00105AC8B715"), CoClass(typeof(iAngularGaugeXClass))]
    public interface iAngularGaugeX : IiAngularGaugeX, IiAngularGaugeXEvents_Event { }

    [ComImport, Guid("C5412DE3-2E2F-11D3-85BF-00105AC8B715"), CoClass(typeof(iLinearGaugeXClass))]
    public interface iLinearGaugeX : IiLinearGaugeX, IiLinearGaugeXEvents_Event { }

    [ComImport, Guid("C5412DF2-2E2F-11D3-85BF-00105AC8B715"), CoClass(typeof(iThermometerXClass))]
    public interface iThermometerX : IiThermometerX, IiThermometerXEvents_Event { }

    /// <summary>
    /// The gradient's and the analog display's default interfaces: no file holds their IIDs or
    /// members, and their coclasses call nothing through them, so they are declared empty.
    /// </summary>
    public interface IiGradientX { }

    public interface IiAnalogDisplayX { }

    public interface iGradientX : IiGradientX, IiGradientXEvents_Event { }

    public interface iAnalogDisplayX : IiAnalogDisplayX, IiAnalogDisplayXEvents_Event { }

    /// <summary>
    /// The coclasses' event interfaces. The coclasses declare no events, so these hold none.
    /// </summary>
    [ComVisible(false)]
    public interface IiKnobXEvents_Event { }

    [ComVisible(false)]
    public interface IiSliderXEvents_Event { }

    [ComVisible(false)]
    public interface IiAnalogOutputXEvents_Event { }

    [ComVisible(false)]
    public interface IiAngularGaugeXEvents_Event { }

    [ComVisible(false)]
    public interface IiLinearGaugeXEvents_Event { }

    [ComVisible(false)]
    public interface IiThermometerXEvents_Event { }

    [ComVisible(false)]
    public interface IiGradientXEvents_Event { }

    [ComVisible(false)]
    public interface IiAnalogDisplayXEvents_Event { }
}
