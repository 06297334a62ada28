/* Stand-in for ROTOR_DEF.dll, the native rotor-definition routine that 004's GridCalculator
   calls as shaft_end (ComputeRows and LoadGrid, GridCalculator.vb:837,1024); the real routine
   cannot be had. shaft_end(IN, OUT): IN is the first of slots 1..10 and OUT the first of slots
   1..25 (both VB arrays passed from index 1, so IN[0] is slot 1). The callers fill
   1 the last stage's outlet width (rows 15 x 12, the product the stage correlations use as a
   width in mm), 2 its flow coefficient (row 22), 3 its row 23, 4 a fixed 0.8, 5 the mean impeller
   diameter in mm (the row the tip speed pi*D*N*0.001/60 uses), 6 a fixed 1, 7 the casing-size
   step floor((max pressure - 100)/100), 8 the nozzle size picked from the lookup table, 10 the
   flange pressure class (300 to 10000); slot 9 is not set. They store OUT slots under the names
   of CompressorSolver's "universal parameter" fields and read nothing back.
   The rotor geometry these inputs describe is carried into the slots whose names match it:
   3 ImpellerDiameter = slot 5, 19 ImpellerWidth = slot 1, 14 FlowCoefficient = slot 2,
   4 PolytropicEfficiency = slot 4, 25 SpeedRatio = slot 6. The other named slots (gas data,
   critical state, tip speed, Reynolds number, margins) do not follow from these inputs (no gas,
   no speed is passed) and are left as the caller passed them. */

void shaft_end(double *IN, double *OUT)
{
    OUT[2] = IN[4];
    OUT[18] = IN[0];
    OUT[13] = IN[1];
    OUT[3] = IN[3];
    OUT[24] = IN[5];
}
