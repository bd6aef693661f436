// Stand-in for Microsoft.VisualBasic.PowerPacks' Shape and LineShape (the Visual Basic Power Packs line
// control), written for FensaVex: a shape lives in a ShapeContainer, which draws it.
using System.ComponentModel;
using System.Drawing;

namespace Microsoft.VisualBasic.PowerPacks
{
    public abstract class Shape : Component
    {
        private ShapeContainer parent;
        private Color borderColor = SystemColors.WindowText;
        private int borderWidth = 1;
        private bool visible = true;
        private bool enabled = true;

        protected Shape()
        {
        }

        public string Name { get; set; } = "";

        /// <summary>The container that holds and draws the shape; setting it moves the shape there.</summary>
        public ShapeContainer Parent
        {
            get { return parent; }
            set
            {
                if (value == parent)
                    return;
                parent?.Shapes.Remove(this);
                value?.Shapes.Add(this);
            }
        }

        public Color BorderColor
        {
            get { return borderColor; }
            set { borderColor = value; Changed(); }
        }

        public int BorderWidth
        {
            get { return borderWidth; }
            set
            {
                if (value < 1)
                    throw new System.ArgumentOutOfRangeException(nameof(value), "BorderWidth must be at least 1.");
                borderWidth = value;
                Changed();
            }
        }

        public bool Visible
        {
            get { return visible; }
            set { visible = value; Changed(); }
        }

        /// <summary>Kept for the designer; a disabled shape is drawn grey.</summary>
        public bool Enabled
        {
            get { return enabled; }
            set { enabled = value; Changed(); }
        }

        /// <summary>Set only by the container's Shapes collection.</summary>
        internal void SetParent(ShapeContainer container)
        {
            parent = container;
        }

        protected void Changed()
        {
            parent?.Invalidate();
        }

        internal abstract void Draw(Graphics g);

        protected override void Dispose(bool disposing)
        {
            if (disposing)
                Parent = null;
            base.Dispose(disposing);
        }

        public override string ToString()
        {
            return GetType().Name + " " + Name;
        }
    }

    /// <summary>A straight line from (X1, Y1) to (X2, Y2) in its container's coordinates.</summary>
    public class LineShape : Shape
    {
        private int x1, y1, x2, y2;

        public LineShape()
        {
        }

        public LineShape(ShapeContainer parent)
        {
            Parent = parent;
        }

        public int X1 { get { return x1; } set { x1 = value; Changed(); } }
        public int Y1 { get { return y1; } set { y1 = value; Changed(); } }
        public int X2 { get { return x2; } set { x2 = value; Changed(); } }
        public int Y2 { get { return y2; } set { y2 = value; Changed(); } }

        internal override void Draw(Graphics g)
        {
            using (var pen = new Pen(Enabled ? BorderColor : SystemColors.GrayText, BorderWidth))
                g.DrawLine(pen, x1, y1, x2, y2);
        }
    }
}
