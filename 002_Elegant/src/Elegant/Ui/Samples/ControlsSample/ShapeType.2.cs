namespace Elegant.Ui.Samples.ControlsSample
{
    /// <summary>
    /// Represents ColorButton shape type.
    /// </summary>
    public enum ShapeType
    {
        /// <summary>
        /// Octagon shape.
        /// </summary>
        Octagon,
        /// <summary>
        /// Star shape.
        /// </summary>
        Star,
        /// <summary>
        /// Circle shape.
        /// </summary>
        Circle,
        /// <summary>
        /// Rounded rectangle shape.
        /// </summary>
        RoundedRectangle,
    }
}
