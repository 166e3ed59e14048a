using System;
using System.Reflection;
using Autodesk.AutoCAD.Geometry;

namespace ConnectorDALNOLIN
{
    /// <summary>
    /// A panel read from a block reference: its four connection points (CONDB1-4: leftOut, leftIn, rightIn,
    /// rightOut, along the panel; the Out points lie beyond its ends), its part number and type, and the
    /// links to the panels met at each end that AutoCADInteraction's matchers set.
    /// </summary>
    public class Panel
    {
        const double Tolerance = 1e-6;

        public Point3d leftOut, leftIn, rightIn, rightOut;
        public Point3d attachedLeftPoint, attachedRightPoint;
        public string partNumber;
        /// <summary>The panel's type from the panel data, set by DatabaseInteraction.getPanelType.</summary>
        public string panelType;
        public Material surfaceMaterial;
        /// <summary>The end getAngle measures.</summary>
        public Direction connectedDirection;
        /// <summary>The end of the attached panel that meets this one.</summary>
        public Direction directionLeft, directionLeftUp, directionLeftDown, directionRight, directionRightUp, directionRightDown;
        public Panel attachedLeft, attachedLeftUp, attachedLeftDown, attachedRight, attachedRightUp, attachedRightDown;
        /// <summary>The corner angle (PI/2 or 2PI/3) at that end.</summary>
        public double attachedLeftCorner, attachedRightCorner;
        public bool leftUsed, rightUsed, gapLeft, gapRight;
        public Vector2d cerntPoint;

        public Panel() { }

        public Panel(Panel panel)
        {
            foreach (FieldInfo f in typeof(Panel).GetFields())
                f.SetValue(this, f.GetValue(panel));
        }

        /// <summary>The direction, in radians, in which the end named by connectedDirection points, away from the panel.</summary>
        public double getAngle()
        {
            Point3d from = connectedDirection == Direction.Left ? rightOut : leftOut;
            Point3d to = connectedDirection == Direction.Left ? leftOut : rightOut;
            return Math.Atan2(to.Y - from.Y, to.X - from.X);
        }

        /// <summary>The turn from a's end direction to b's, in (-PI, PI]: PI for a straight run, negative where b is up from a.</summary>
        public static double findAngleDifference(Panel a, Panel b)
        {
            double d = b.getAngle() - a.getAngle();
            while (d <= -Math.PI) d += 2 * Math.PI;
            while (d > Math.PI) d -= 2 * Math.PI;
            return d;
        }

        public static bool equal(Point3d a, Point3d b)
        {
            return equal(a.X, b.X) && equal(a.Y, b.Y) && equal(a.Z, b.Z);
        }

        public static bool equal(double a, double b)
        {
            return Math.Abs(a - b) < Tolerance;
        }
    }
}
