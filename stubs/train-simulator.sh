#!/bin/sh
# Vervanger (stand-in) voor de treinsimulator: een proces met de naam "Train Simulator" dat
# alleen blijft draaien, zodat Timer2 van RIS (IsProcessRunning) de sneltoetsen afhandelt.
# Gebruik: stubs/train-simulator.sh &   (stoppen: pkill -f "Train Simulator")
map=$(mktemp -d)
cp "$(command -v sleep)" "$map/Train Simulator"
exec "$map/Train Simulator" infinity
