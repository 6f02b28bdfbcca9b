#!/usr/bin/perl
# Stand-in for step 1 of the outside pipeline, searching motifs: reads the project's FASTA files,
# keeps the sequences at least the minimum length long, finds tandem repeats of motif length 1 to
# 6 and writes the sequences that hold one to <project>/data2/.
use strict;
use warnings;
use FindBin;
use lib $FindBin::Bin;
use Pipeline;

my @set = settings('set_pipe1.txt');
my ($project, $minlength) = @set[2, 3];
# Lines 5 to 10 hold the minimum count for motif lengths 1 to 6.
my %min = map { $_ => $set[3 + $_] } 1 .. 6;
logline("Searching motifs in $project");
my ($files, @seqs) = read_fasta($project);
fail("No FASTA file in $project") unless $files;
my @kept = grep { length $_->[1] >= $minlength } @seqs;
my @found = grep { find_repeat($_->[1], %min) } @kept;
logline(scalar(@seqs) . " sequences read from $files file(s)");
logline(scalar(@kept) . " sequences of at least $minlength bases kept");
logline(scalar(@found) . " sequences hold a repeat");
write_fasta("$project/data2", @found);
finish();
